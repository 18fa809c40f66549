Partial Class Form1
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.überschrift = New System.Windows.Forms.Label
        Me.beschreibung = New System.Windows.Forms.Label
        Me.nr1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.nr2 = New System.Windows.Forms.Label
        Me.nr3 = New System.Windows.Forms.Label
        Me.nr4 = New System.Windows.Forms.Label
        Me.nr5 = New System.Windows.Forms.Label
        Me.nr6 = New System.Windows.Forms.Label
        Me.nr7 = New System.Windows.Forms.Label
        Me.nr8 = New System.Windows.Forms.Label
        Me.nr9 = New System.Windows.Forms.Label
        Me.box_oben = New System.Windows.Forms.Label
        Me.box_links = New System.Windows.Forms.Label
        Me.box_mitte = New System.Windows.Forms.Label
        Me.box_rechts = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Drucken = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KategorienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SartseiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.KörperlicheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchwereMuskelarbeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinsitigDynamischeMuskelarbeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HaltearbeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HaltungsarbeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KörperlicheAbwechslungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputerBildschirmarbeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmotionaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuswirkungVonFehlernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnforderungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MangelAnInformationenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArbeitstempoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnterbrechungenStörungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnterstützungDurchKollegenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnterstützungDurchVorgesetzteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EntscheidungsspielraumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UmgangMitBestimmtenPersonengruppenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MentaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsaufnahmeMengeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsaufnahmeErkennbarkeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsverarbeitungErinnernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsverarbeitungKomplexitätToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsumsetzungSprechenUndSchreibenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsumsetzungAugeHandKoordinationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeitereBelastungsfaktorenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HandanweisungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonneu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonopen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonsave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtondrucken = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonclose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonStartseite = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonAuswertung = New System.Windows.Forms.ToolStripButton
        Me.r_kreuz = New System.Windows.Forms.ToolStripButton
        Me.bew_links = New System.Windows.Forms.Label
        Me.bew_mitte = New System.Windows.Forms.Label
        Me.bew_rechts = New System.Windows.Forms.Label
        Me.anker_links = New System.Windows.Forms.Label
        Me.beisp_links = New System.Windows.Forms.Label
        Me.bsp_links = New System.Windows.Forms.Label
        Me.oder_links = New System.Windows.Forms.Label
        Me.anker_links_2 = New System.Windows.Forms.Label
        Me.bsp_links_2 = New System.Windows.Forms.Label
        Me.beisp_links_2 = New System.Windows.Forms.Label
        Me.anker_mitte = New System.Windows.Forms.Label
        Me.bsp_mitte = New System.Windows.Forms.Label
        Me.beisp_mitte = New System.Windows.Forms.Label
        Me.oder_mitte = New System.Windows.Forms.Label
        Me.anker_mitte_2 = New System.Windows.Forms.Label
        Me.bsp_mitte_2 = New System.Windows.Forms.Label
        Me.beisp_mitte_2 = New System.Windows.Forms.Label
        Me.anker_rechts = New System.Windows.Forms.Label
        Me.bsp_rechts = New System.Windows.Forms.Label
        Me.beisp_rechts = New System.Windows.Forms.Label
        Me.oder_rechts = New System.Windows.Forms.Label
        Me.bsp_rechts_2 = New System.Windows.Forms.Label
        Me.beisp_rechts_2 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.beschreibung2 = New System.Windows.Forms.Label
        Me.beschreibung3 = New System.Windows.Forms.Label
        Me.beschreibung4 = New System.Windows.Forms.Label
        Me.beschreibung5 = New System.Windows.Forms.Label
        Me.anker_rechts_2 = New System.Windows.Forms.Label
        Me.Kategorie = New System.Windows.Forms.Label
        Me.Ee = New System.Windows.Forms.Label
        Me.inschätzung = New System.Windows.Forms.Label
        Me.B = New System.Windows.Forms.Label
        Me.A = New System.Windows.Forms.Label
        Me.elastung = New System.Windows.Forms.Label
        Me.rbeitsplatz = New System.Windows.Forms.Label
        Me.Verfahren = New System.Windows.Forms.Label
        Me.MacTrackBar1 = New XComponent.SliderBar.MACTrackBar
        Me.kasten = New System.Windows.Forms.Label
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.copyright = New System.Windows.Forms.Label
        Me.version = New System.Windows.Forms.Label
        Me.eingabe_firma = New System.Windows.Forms.TextBox
        Me.Label_firma = New System.Windows.Forms.Label
        Me.Label_abteilung = New System.Windows.Forms.Label
        Me.eingabe_abteilung = New System.Windows.Forms.TextBox
        Me.Label_arbeitsplatz = New System.Windows.Forms.Label
        Me.eingabe_arbeitsplatz = New System.Windows.Forms.TextBox
        Me.Label_beurteiler = New System.Windows.Forms.Label
        Me.eingabe_beutreiler = New System.Windows.Forms.TextBox
        Me.Label_datum = New System.Windows.Forms.Label
        Me.eingabe_datum = New System.Windows.Forms.TextBox
        Me.logo = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'überschrift
        '
        Me.überschrift.AutoSize = True
        Me.überschrift.BackColor = System.Drawing.SystemColors.Control
        Me.überschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.überschrift.Location = New System.Drawing.Point(79, 105)
        Me.überschrift.Name = "überschrift"
        Me.überschrift.Size = New System.Drawing.Size(97, 24)
        Me.überschrift.TabIndex = 9
        Me.überschrift.Text = "überschrift"
        '
        'beschreibung
        '
        Me.beschreibung.AutoSize = True
        Me.beschreibung.BackColor = System.Drawing.SystemColors.Control
        Me.beschreibung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beschreibung.Location = New System.Drawing.Point(79, 135)
        Me.beschreibung.MaximumSize = New System.Drawing.Size(700, 0)
        Me.beschreibung.Name = "beschreibung"
        Me.beschreibung.Size = New System.Drawing.Size(105, 20)
        Me.beschreibung.TabIndex = 10
        Me.beschreibung.Text = "beschreibung"
        '
        'nr1
        '
        Me.nr1.AutoSize = True
        Me.nr1.BackColor = System.Drawing.Color.White
        Me.nr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr1.Location = New System.Drawing.Point(80, 202)
        Me.nr1.Name = "nr1"
        Me.nr1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr1.Size = New System.Drawing.Size(18, 16)
        Me.nr1.TabIndex = 11
        Me.nr1.Text = "1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(31, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 29)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "zurück"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(114, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 29)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "weiter"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'nr2
        '
        Me.nr2.AutoSize = True
        Me.nr2.BackColor = System.Drawing.Color.White
        Me.nr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr2.Location = New System.Drawing.Point(162, 202)
        Me.nr2.Name = "nr2"
        Me.nr2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr2.Size = New System.Drawing.Size(18, 16)
        Me.nr2.TabIndex = 14
        Me.nr2.Text = "2"
        '
        'nr3
        '
        Me.nr3.AutoSize = True
        Me.nr3.BackColor = System.Drawing.Color.White
        Me.nr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr3.Location = New System.Drawing.Point(244, 202)
        Me.nr3.Name = "nr3"
        Me.nr3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr3.Size = New System.Drawing.Size(18, 16)
        Me.nr3.TabIndex = 15
        Me.nr3.Text = "3"
        '
        'nr4
        '
        Me.nr4.AutoSize = True
        Me.nr4.BackColor = System.Drawing.Color.White
        Me.nr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr4.Location = New System.Drawing.Point(326, 202)
        Me.nr4.Name = "nr4"
        Me.nr4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr4.Size = New System.Drawing.Size(18, 16)
        Me.nr4.TabIndex = 16
        Me.nr4.Text = "4"
        '
        'nr5
        '
        Me.nr5.AutoSize = True
        Me.nr5.BackColor = System.Drawing.Color.White
        Me.nr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr5.Location = New System.Drawing.Point(408, 202)
        Me.nr5.Name = "nr5"
        Me.nr5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr5.Size = New System.Drawing.Size(18, 16)
        Me.nr5.TabIndex = 17
        Me.nr5.Text = "5"
        '
        'nr6
        '
        Me.nr6.AutoSize = True
        Me.nr6.BackColor = System.Drawing.Color.White
        Me.nr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr6.Location = New System.Drawing.Point(490, 202)
        Me.nr6.Name = "nr6"
        Me.nr6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr6.Size = New System.Drawing.Size(18, 16)
        Me.nr6.TabIndex = 18
        Me.nr6.Text = "6"
        '
        'nr7
        '
        Me.nr7.AutoSize = True
        Me.nr7.BackColor = System.Drawing.Color.White
        Me.nr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr7.Location = New System.Drawing.Point(572, 202)
        Me.nr7.Name = "nr7"
        Me.nr7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr7.Size = New System.Drawing.Size(18, 16)
        Me.nr7.TabIndex = 19
        Me.nr7.Text = "7"
        '
        'nr8
        '
        Me.nr8.AutoSize = True
        Me.nr8.BackColor = System.Drawing.Color.White
        Me.nr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr8.Location = New System.Drawing.Point(654, 202)
        Me.nr8.Name = "nr8"
        Me.nr8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr8.Size = New System.Drawing.Size(18, 16)
        Me.nr8.TabIndex = 20
        Me.nr8.Text = "8"
        '
        'nr9
        '
        Me.nr9.AutoSize = True
        Me.nr9.BackColor = System.Drawing.Color.White
        Me.nr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr9.Location = New System.Drawing.Point(736, 202)
        Me.nr9.Name = "nr9"
        Me.nr9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.nr9.Size = New System.Drawing.Size(18, 16)
        Me.nr9.TabIndex = 21
        Me.nr9.Text = "9"
        '
        'box_oben
        '
        Me.box_oben.BackColor = System.Drawing.Color.White
        Me.box_oben.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box_oben.Location = New System.Drawing.Point(44, 193)
        Me.box_oben.Name = "box_oben"
        Me.box_oben.Size = New System.Drawing.Size(746, 65)
        Me.box_oben.TabIndex = 22
        '
        'box_links
        '
        Me.box_links.BackColor = System.Drawing.Color.White
        Me.box_links.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box_links.Location = New System.Drawing.Point(44, 257)
        Me.box_links.Name = "box_links"
        Me.box_links.Size = New System.Drawing.Size(250, 420)
        Me.box_links.TabIndex = 23
        '
        'box_mitte
        '
        Me.box_mitte.BackColor = System.Drawing.Color.White
        Me.box_mitte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box_mitte.Location = New System.Drawing.Point(291, 257)
        Me.box_mitte.Name = "box_mitte"
        Me.box_mitte.Size = New System.Drawing.Size(250, 420)
        Me.box_mitte.TabIndex = 24
        '
        'box_rechts
        '
        Me.box_rechts.BackColor = System.Drawing.Color.White
        Me.box_rechts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box_rechts.Location = New System.Drawing.Point(540, 257)
        Me.box_rechts.Name = "box_rechts"
        Me.box_rechts.Size = New System.Drawing.Size(250, 420)
        Me.box_rechts.TabIndex = 25
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.KategorienToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.HilfeToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(837, 24)
        Me.MenuStrip1.TabIndex = 26
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.Drucken, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Image = CType(resources.GetObject("NeuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Image = CType(resources.GetObject("SpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'Drucken
        '
        Me.Drucken.Image = CType(resources.GetObject("Drucken.Image"), System.Drawing.Image)
        Me.Drucken.Name = "Drucken"
        Me.Drucken.Size = New System.Drawing.Size(185, 22)
        Me.Drucken.Text = "Auswertung Drucken"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = CType(resources.GetObject("BeendenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'KategorienToolStripMenuItem
        '
        Me.KategorienToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SartseiteToolStripMenuItem, Me.ToolStripSeparator1, Me.KörperlicheToolStripMenuItem, Me.EmotionaleToolStripMenuItem, Me.MentaleToolStripMenuItem, Me.WeitereBelastungsfaktorenToolStripMenuItem1, Me.ToolStripSeparator2, Me.AuswertungToolStripMenuItem})
        Me.KategorienToolStripMenuItem.Name = "KategorienToolStripMenuItem"
        Me.KategorienToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.KategorienToolStripMenuItem.Text = "Merkmale"
        '
        'SartseiteToolStripMenuItem
        '
        Me.SartseiteToolStripMenuItem.Name = "SartseiteToolStripMenuItem"
        Me.SartseiteToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SartseiteToolStripMenuItem.Text = "Startseite"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(256, 6)
        '
        'KörperlicheToolStripMenuItem
        '
        Me.KörperlicheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchwereMuskelarbeitToolStripMenuItem, Me.EinsitigDynamischeMuskelarbeitToolStripMenuItem, Me.HaltearbeitToolStripMenuItem, Me.HaltungsarbeitToolStripMenuItem, Me.KörperlicheAbwechslungToolStripMenuItem, Me.ComputerBildschirmarbeitToolStripMenuItem})
        Me.KörperlicheToolStripMenuItem.Name = "KörperlicheToolStripMenuItem"
        Me.KörperlicheToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.KörperlicheToolStripMenuItem.Text = "Körperliche Belatung"
        '
        'SchwereMuskelarbeitToolStripMenuItem
        '
        Me.SchwereMuskelarbeitToolStripMenuItem.Name = "SchwereMuskelarbeitToolStripMenuItem"
        Me.SchwereMuskelarbeitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.SchwereMuskelarbeitToolStripMenuItem.Text = "Schwere Muskelarbeit"
        '
        'EinsitigDynamischeMuskelarbeitToolStripMenuItem
        '
        Me.EinsitigDynamischeMuskelarbeitToolStripMenuItem.Name = "EinsitigDynamischeMuskelarbeitToolStripMenuItem"
        Me.EinsitigDynamischeMuskelarbeitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.EinsitigDynamischeMuskelarbeitToolStripMenuItem.Text = "Einsitige Muskelarbeit"
        '
        'HaltearbeitToolStripMenuItem
        '
        Me.HaltearbeitToolStripMenuItem.Name = "HaltearbeitToolStripMenuItem"
        Me.HaltearbeitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.HaltearbeitToolStripMenuItem.Text = "Haltearbeit"
        '
        'HaltungsarbeitToolStripMenuItem
        '
        Me.HaltungsarbeitToolStripMenuItem.Name = "HaltungsarbeitToolStripMenuItem"
        Me.HaltungsarbeitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.HaltungsarbeitToolStripMenuItem.Text = "Haltungsarbeit"
        '
        'KörperlicheAbwechslungToolStripMenuItem
        '
        Me.KörperlicheAbwechslungToolStripMenuItem.Name = "KörperlicheAbwechslungToolStripMenuItem"
        Me.KörperlicheAbwechslungToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.KörperlicheAbwechslungToolStripMenuItem.Text = "Körperliche Abwechslung"
        '
        'ComputerBildschirmarbeitToolStripMenuItem
        '
        Me.ComputerBildschirmarbeitToolStripMenuItem.Name = "ComputerBildschirmarbeitToolStripMenuItem"
        Me.ComputerBildschirmarbeitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ComputerBildschirmarbeitToolStripMenuItem.Text = "Computer-/Bildschirmarbeit"
        '
        'EmotionaleToolStripMenuItem
        '
        Me.EmotionaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuswirkungVonFehlernToolStripMenuItem, Me.AnforderungenToolStripMenuItem, Me.MangelAnInformationenToolStripMenuItem, Me.WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem, Me.ArbeitstempoToolStripMenuItem, Me.UnterbrechungenStörungenToolStripMenuItem, Me.UnterstützungDurchKollegenToolStripMenuItem, Me.UnterstützungDurchVorgesetzteToolStripMenuItem, Me.EntscheidungsspielraumToolStripMenuItem, Me.UmgangMitBestimmtenPersonengruppenToolStripMenuItem})
        Me.EmotionaleToolStripMenuItem.Name = "EmotionaleToolStripMenuItem"
        Me.EmotionaleToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.EmotionaleToolStripMenuItem.Text = "Emotionale Belastung"
        '
        'AuswirkungVonFehlernToolStripMenuItem
        '
        Me.AuswirkungVonFehlernToolStripMenuItem.Name = "AuswirkungVonFehlernToolStripMenuItem"
        Me.AuswirkungVonFehlernToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.AuswirkungVonFehlernToolStripMenuItem.Text = "Auswirkung von Fehlern"
        '
        'AnforderungenToolStripMenuItem
        '
        Me.AnforderungenToolStripMenuItem.Name = "AnforderungenToolStripMenuItem"
        Me.AnforderungenToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.AnforderungenToolStripMenuItem.Text = "Anforderungen"
        '
        'MangelAnInformationenToolStripMenuItem
        '
        Me.MangelAnInformationenToolStripMenuItem.Name = "MangelAnInformationenToolStripMenuItem"
        Me.MangelAnInformationenToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.MangelAnInformationenToolStripMenuItem.Text = "Mangel an Informationen"
        '
        'WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem
        '
        Me.WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem.Name = "WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem"
        Me.WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem.Text = "Widerspruch: Arbeitsmenge/-qualität und Zeit"
        '
        'ArbeitstempoToolStripMenuItem
        '
        Me.ArbeitstempoToolStripMenuItem.Name = "ArbeitstempoToolStripMenuItem"
        Me.ArbeitstempoToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.ArbeitstempoToolStripMenuItem.Text = "Arbeitstempo"
        '
        'UnterbrechungenStörungenToolStripMenuItem
        '
        Me.UnterbrechungenStörungenToolStripMenuItem.Name = "UnterbrechungenStörungenToolStripMenuItem"
        Me.UnterbrechungenStörungenToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.UnterbrechungenStörungenToolStripMenuItem.Text = "Unterbrechungen/Störungen"
        '
        'UnterstützungDurchKollegenToolStripMenuItem
        '
        Me.UnterstützungDurchKollegenToolStripMenuItem.Name = "UnterstützungDurchKollegenToolStripMenuItem"
        Me.UnterstützungDurchKollegenToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.UnterstützungDurchKollegenToolStripMenuItem.Text = "Unterstützung durch Kollegen"
        '
        'UnterstützungDurchVorgesetzteToolStripMenuItem
        '
        Me.UnterstützungDurchVorgesetzteToolStripMenuItem.Name = "UnterstützungDurchVorgesetzteToolStripMenuItem"
        Me.UnterstützungDurchVorgesetzteToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.UnterstützungDurchVorgesetzteToolStripMenuItem.Text = "Unterstützung durch Vorgesetzte"
        '
        'EntscheidungsspielraumToolStripMenuItem
        '
        Me.EntscheidungsspielraumToolStripMenuItem.Name = "EntscheidungsspielraumToolStripMenuItem"
        Me.EntscheidungsspielraumToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.EntscheidungsspielraumToolStripMenuItem.Text = "Entscheidungsspielraum"
        '
        'UmgangMitBestimmtenPersonengruppenToolStripMenuItem
        '
        Me.UmgangMitBestimmtenPersonengruppenToolStripMenuItem.Name = "UmgangMitBestimmtenPersonengruppenToolStripMenuItem"
        Me.UmgangMitBestimmtenPersonengruppenToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.UmgangMitBestimmtenPersonengruppenToolStripMenuItem.Text = "Umgang mit bestimmten Personengruppen"
        '
        'MentaleToolStripMenuItem
        '
        Me.MentaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformationsaufnahmeMengeToolStripMenuItem, Me.InformationsaufnahmeErkennbarkeitToolStripMenuItem, Me.InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem, Me.InformationsverarbeitungErinnernToolStripMenuItem, Me.InformationsverarbeitungKomplexitätToolStripMenuItem, Me.InformationsumsetzungSprechenUndSchreibenToolStripMenuItem, Me.InformationsumsetzungAugeHandKoordinationToolStripMenuItem})
        Me.MentaleToolStripMenuItem.Name = "MentaleToolStripMenuItem"
        Me.MentaleToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.MentaleToolStripMenuItem.Text = "Mentale Belastung"
        '
        'InformationsaufnahmeMengeToolStripMenuItem
        '
        Me.InformationsaufnahmeMengeToolStripMenuItem.Name = "InformationsaufnahmeMengeToolStripMenuItem"
        Me.InformationsaufnahmeMengeToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsaufnahmeMengeToolStripMenuItem.Text = "Informationsaufnahme – Menge"
        '
        'InformationsaufnahmeErkennbarkeitToolStripMenuItem
        '
        Me.InformationsaufnahmeErkennbarkeitToolStripMenuItem.Name = "InformationsaufnahmeErkennbarkeitToolStripMenuItem"
        Me.InformationsaufnahmeErkennbarkeitToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsaufnahmeErkennbarkeitToolStripMenuItem.Text = "Informationsaufnahme – Erkennbarkeit"
        '
        'InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem
        '
        Me.InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem.Name = "InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem"
        Me.InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem.Text = "Informationsaufnahme – Überangebot an Informationen"
        '
        'InformationsverarbeitungErinnernToolStripMenuItem
        '
        Me.InformationsverarbeitungErinnernToolStripMenuItem.Name = "InformationsverarbeitungErinnernToolStripMenuItem"
        Me.InformationsverarbeitungErinnernToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsverarbeitungErinnernToolStripMenuItem.Text = "Informationsverarbeitung – Erinnern"
        '
        'InformationsverarbeitungKomplexitätToolStripMenuItem
        '
        Me.InformationsverarbeitungKomplexitätToolStripMenuItem.Name = "InformationsverarbeitungKomplexitätToolStripMenuItem"
        Me.InformationsverarbeitungKomplexitätToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsverarbeitungKomplexitätToolStripMenuItem.Text = "Informationsverarbeitung – Komplexität"
        '
        'InformationsumsetzungSprechenUndSchreibenToolStripMenuItem
        '
        Me.InformationsumsetzungSprechenUndSchreibenToolStripMenuItem.Name = "InformationsumsetzungSprechenUndSchreibenToolStripMenuItem"
        Me.InformationsumsetzungSprechenUndSchreibenToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsumsetzungSprechenUndSchreibenToolStripMenuItem.Text = "Informationsumsetzung – Sprechen und Schreiben"
        '
        'InformationsumsetzungAugeHandKoordinationToolStripMenuItem
        '
        Me.InformationsumsetzungAugeHandKoordinationToolStripMenuItem.Name = "InformationsumsetzungAugeHandKoordinationToolStripMenuItem"
        Me.InformationsumsetzungAugeHandKoordinationToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.InformationsumsetzungAugeHandKoordinationToolStripMenuItem.Text = "Informationsumsetzung –  „Auge-Hand Koordination"""
        '
        'WeitereBelastungsfaktorenToolStripMenuItem1
        '
        Me.WeitereBelastungsfaktorenToolStripMenuItem1.Name = "WeitereBelastungsfaktorenToolStripMenuItem1"
        Me.WeitereBelastungsfaktorenToolStripMenuItem1.Size = New System.Drawing.Size(259, 22)
        Me.WeitereBelastungsfaktorenToolStripMenuItem1.Text = "Belastende Umgebungsbedingungen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(256, 6)
        '
        'AuswertungToolStripMenuItem
        '
        Me.AuswertungToolStripMenuItem.Name = "AuswertungToolStripMenuItem"
        Me.AuswertungToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.AuswertungToolStripMenuItem.Text = "Auswertung"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.HilfeToolStripMenuItem.Text = "Freischaltung"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HandanweisungToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HilfeToolStripMenuItem1.Text = "Hilfe"
        '
        'HandanweisungToolStripMenuItem
        '
        Me.HandanweisungToolStripMenuItem.Name = "HandanweisungToolStripMenuItem"
        Me.HandanweisungToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.HandanweisungToolStripMenuItem.Text = "Handanweisung"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonneu, Me.ToolStripButtonopen, Me.ToolStripButtonsave, Me.ToolStripButtondrucken, Me.ToolStripButtonclose, Me.ToolStripSeparator3, Me.ToolStripButtonStartseite, Me.ToolStripButtonAuswertung, Me.r_kreuz})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(837, 25)
        Me.ToolStrip1.TabIndex = 27
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonneu
        '
        Me.ToolStripButtonneu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonneu.Image = CType(resources.GetObject("ToolStripButtonneu.Image"), System.Drawing.Image)
        Me.ToolStripButtonneu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonneu.Name = "ToolStripButtonneu"
        Me.ToolStripButtonneu.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonneu.Text = "Neu"
        '
        'ToolStripButtonopen
        '
        Me.ToolStripButtonopen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonopen.Image = CType(resources.GetObject("ToolStripButtonopen.Image"), System.Drawing.Image)
        Me.ToolStripButtonopen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonopen.Name = "ToolStripButtonopen"
        Me.ToolStripButtonopen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonopen.Text = "Öffnen"
        '
        'ToolStripButtonsave
        '
        Me.ToolStripButtonsave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonsave.Image = CType(resources.GetObject("ToolStripButtonsave.Image"), System.Drawing.Image)
        Me.ToolStripButtonsave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonsave.Name = "ToolStripButtonsave"
        Me.ToolStripButtonsave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonsave.Text = "Speichern"
        '
        'ToolStripButtondrucken
        '
        Me.ToolStripButtondrucken.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtondrucken.Image = CType(resources.GetObject("ToolStripButtondrucken.Image"), System.Drawing.Image)
        Me.ToolStripButtondrucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtondrucken.Name = "ToolStripButtondrucken"
        Me.ToolStripButtondrucken.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtondrucken.Text = "Auswertung Drucken"
        '
        'ToolStripButtonclose
        '
        Me.ToolStripButtonclose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonclose.Image = CType(resources.GetObject("ToolStripButtonclose.Image"), System.Drawing.Image)
        Me.ToolStripButtonclose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonclose.Name = "ToolStripButtonclose"
        Me.ToolStripButtonclose.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonclose.Text = "Beenden"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonStartseite
        '
        Me.ToolStripButtonStartseite.AutoSize = False
        Me.ToolStripButtonStartseite.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonStartseite.Image = CType(resources.GetObject("ToolStripButtonStartseite.Image"), System.Drawing.Image)
        Me.ToolStripButtonStartseite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStartseite.Name = "ToolStripButtonStartseite"
        Me.ToolStripButtonStartseite.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonStartseite.Text = "Startseite"
        '
        'ToolStripButtonAuswertung
        '
        Me.ToolStripButtonAuswertung.AutoSize = False
        Me.ToolStripButtonAuswertung.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAuswertung.Image = CType(resources.GetObject("ToolStripButtonAuswertung.Image"), System.Drawing.Image)
        Me.ToolStripButtonAuswertung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAuswertung.Name = "ToolStripButtonAuswertung"
        Me.ToolStripButtonAuswertung.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAuswertung.Text = "Auswertung"
        '
        'r_kreuz
        '
        Me.r_kreuz.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.r_kreuz.AutoSize = False
        Me.r_kreuz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.r_kreuz.Image = CType(resources.GetObject("r_kreuz.Image"), System.Drawing.Image)
        Me.r_kreuz.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.r_kreuz.Name = "r_kreuz"
        Me.r_kreuz.Size = New System.Drawing.Size(23, 22)
        Me.r_kreuz.Text = "ToolStripButton1"
        '
        'bew_links
        '
        Me.bew_links.BackColor = System.Drawing.Color.White
        Me.bew_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bew_links.Location = New System.Drawing.Point(63, 258)
        Me.bew_links.Name = "bew_links"
        Me.bew_links.Size = New System.Drawing.Size(53, 22)
        Me.bew_links.TabIndex = 28
        Me.bew_links.Text = "bew links"
        Me.bew_links.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bew_mitte
        '
        Me.bew_mitte.BackColor = System.Drawing.Color.White
        Me.bew_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bew_mitte.Location = New System.Drawing.Point(392, 258)
        Me.bew_mitte.Name = "bew_mitte"
        Me.bew_mitte.Size = New System.Drawing.Size(53, 22)
        Me.bew_mitte.TabIndex = 29
        Me.bew_mitte.Text = "bew mitte"
        Me.bew_mitte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bew_rechts
        '
        Me.bew_rechts.BackColor = System.Drawing.Color.White
        Me.bew_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bew_rechts.Location = New System.Drawing.Point(721, 258)
        Me.bew_rechts.Name = "bew_rechts"
        Me.bew_rechts.Size = New System.Drawing.Size(53, 22)
        Me.bew_rechts.TabIndex = 30
        Me.bew_rechts.Text = "bew rechts"
        Me.bew_rechts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'anker_links
        '
        Me.anker_links.BackColor = System.Drawing.Color.White
        Me.anker_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_links.Location = New System.Drawing.Point(53, 285)
        Me.anker_links.Name = "anker_links"
        Me.anker_links.Size = New System.Drawing.Size(232, 90)
        Me.anker_links.TabIndex = 31
        Me.anker_links.Text = "anker links"
        '
        'beisp_links
        '
        Me.beisp_links.BackColor = System.Drawing.Color.White
        Me.beisp_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_links.Location = New System.Drawing.Point(53, 393)
        Me.beisp_links.Name = "beisp_links"
        Me.beisp_links.Size = New System.Drawing.Size(232, 90)
        Me.beisp_links.TabIndex = 32
        Me.beisp_links.Text = "beispiel links"
        '
        'bsp_links
        '
        Me.bsp_links.BackColor = System.Drawing.Color.White
        Me.bsp_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_links.Location = New System.Drawing.Point(53, 376)
        Me.bsp_links.Name = "bsp_links"
        Me.bsp_links.Size = New System.Drawing.Size(232, 17)
        Me.bsp_links.TabIndex = 33
        Me.bsp_links.Text = "bsp li"
        '
        'oder_links
        '
        Me.oder_links.BackColor = System.Drawing.Color.White
        Me.oder_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oder_links.Location = New System.Drawing.Point(54, 483)
        Me.oder_links.Name = "oder_links"
        Me.oder_links.Size = New System.Drawing.Size(232, 17)
        Me.oder_links.TabIndex = 34
        Me.oder_links.Text = "oder li"
        '
        'anker_links_2
        '
        Me.anker_links_2.BackColor = System.Drawing.Color.White
        Me.anker_links_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_links_2.Location = New System.Drawing.Point(53, 500)
        Me.anker_links_2.Name = "anker_links_2"
        Me.anker_links_2.Size = New System.Drawing.Size(232, 90)
        Me.anker_links_2.TabIndex = 35
        Me.anker_links_2.Text = "anker links 2"
        '
        'bsp_links_2
        '
        Me.bsp_links_2.BackColor = System.Drawing.Color.White
        Me.bsp_links_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_links_2.Location = New System.Drawing.Point(54, 590)
        Me.bsp_links_2.Name = "bsp_links_2"
        Me.bsp_links_2.Size = New System.Drawing.Size(232, 17)
        Me.bsp_links_2.TabIndex = 36
        Me.bsp_links_2.Text = "bsp li 2"
        '
        'beisp_links_2
        '
        Me.beisp_links_2.BackColor = System.Drawing.Color.White
        Me.beisp_links_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_links_2.Location = New System.Drawing.Point(53, 607)
        Me.beisp_links_2.Name = "beisp_links_2"
        Me.beisp_links_2.Size = New System.Drawing.Size(232, 65)
        Me.beisp_links_2.TabIndex = 37
        Me.beisp_links_2.Text = "beispiel links 2"
        '
        'anker_mitte
        '
        Me.anker_mitte.BackColor = System.Drawing.Color.White
        Me.anker_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_mitte.Location = New System.Drawing.Point(300, 285)
        Me.anker_mitte.Name = "anker_mitte"
        Me.anker_mitte.Size = New System.Drawing.Size(232, 90)
        Me.anker_mitte.TabIndex = 38
        Me.anker_mitte.Text = "anker mitte"
        '
        'bsp_mitte
        '
        Me.bsp_mitte.BackColor = System.Drawing.Color.White
        Me.bsp_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_mitte.Location = New System.Drawing.Point(301, 376)
        Me.bsp_mitte.Name = "bsp_mitte"
        Me.bsp_mitte.Size = New System.Drawing.Size(232, 17)
        Me.bsp_mitte.TabIndex = 39
        Me.bsp_mitte.Text = "bsp mi"
        '
        'beisp_mitte
        '
        Me.beisp_mitte.BackColor = System.Drawing.Color.White
        Me.beisp_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_mitte.Location = New System.Drawing.Point(300, 393)
        Me.beisp_mitte.Name = "beisp_mitte"
        Me.beisp_mitte.Size = New System.Drawing.Size(232, 90)
        Me.beisp_mitte.TabIndex = 40
        Me.beisp_mitte.Text = "beispiel mitte"
        '
        'oder_mitte
        '
        Me.oder_mitte.BackColor = System.Drawing.Color.White
        Me.oder_mitte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oder_mitte.Location = New System.Drawing.Point(299, 483)
        Me.oder_mitte.Name = "oder_mitte"
        Me.oder_mitte.Size = New System.Drawing.Size(232, 17)
        Me.oder_mitte.TabIndex = 41
        Me.oder_mitte.Text = "oder mi"
        '
        'anker_mitte_2
        '
        Me.anker_mitte_2.BackColor = System.Drawing.Color.White
        Me.anker_mitte_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_mitte_2.Location = New System.Drawing.Point(300, 500)
        Me.anker_mitte_2.Name = "anker_mitte_2"
        Me.anker_mitte_2.Size = New System.Drawing.Size(232, 90)
        Me.anker_mitte_2.TabIndex = 42
        Me.anker_mitte_2.Text = "anker mitte 2"
        '
        'bsp_mitte_2
        '
        Me.bsp_mitte_2.BackColor = System.Drawing.Color.White
        Me.bsp_mitte_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_mitte_2.Location = New System.Drawing.Point(299, 590)
        Me.bsp_mitte_2.Name = "bsp_mitte_2"
        Me.bsp_mitte_2.Size = New System.Drawing.Size(232, 17)
        Me.bsp_mitte_2.TabIndex = 43
        Me.bsp_mitte_2.Text = "bsp mi 2"
        '
        'beisp_mitte_2
        '
        Me.beisp_mitte_2.BackColor = System.Drawing.Color.White
        Me.beisp_mitte_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_mitte_2.Location = New System.Drawing.Point(300, 607)
        Me.beisp_mitte_2.Name = "beisp_mitte_2"
        Me.beisp_mitte_2.Size = New System.Drawing.Size(232, 65)
        Me.beisp_mitte_2.TabIndex = 44
        Me.beisp_mitte_2.Text = "beispiel mitte 2"
        '
        'anker_rechts
        '
        Me.anker_rechts.BackColor = System.Drawing.Color.White
        Me.anker_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_rechts.Location = New System.Drawing.Point(549, 285)
        Me.anker_rechts.Name = "anker_rechts"
        Me.anker_rechts.Size = New System.Drawing.Size(232, 90)
        Me.anker_rechts.TabIndex = 45
        Me.anker_rechts.Text = "anker rechts"
        '
        'bsp_rechts
        '
        Me.bsp_rechts.BackColor = System.Drawing.Color.White
        Me.bsp_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_rechts.Location = New System.Drawing.Point(550, 376)
        Me.bsp_rechts.Name = "bsp_rechts"
        Me.bsp_rechts.Size = New System.Drawing.Size(232, 17)
        Me.bsp_rechts.TabIndex = 46
        Me.bsp_rechts.Text = "bsp re"
        '
        'beisp_rechts
        '
        Me.beisp_rechts.BackColor = System.Drawing.Color.White
        Me.beisp_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_rechts.Location = New System.Drawing.Point(550, 393)
        Me.beisp_rechts.Name = "beisp_rechts"
        Me.beisp_rechts.Size = New System.Drawing.Size(232, 90)
        Me.beisp_rechts.TabIndex = 47
        Me.beisp_rechts.Text = "beispiel rechts"
        '
        'oder_rechts
        '
        Me.oder_rechts.BackColor = System.Drawing.Color.White
        Me.oder_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oder_rechts.Location = New System.Drawing.Point(550, 483)
        Me.oder_rechts.Name = "oder_rechts"
        Me.oder_rechts.Size = New System.Drawing.Size(232, 17)
        Me.oder_rechts.TabIndex = 48
        Me.oder_rechts.Text = "oder re"
        '
        'bsp_rechts_2
        '
        Me.bsp_rechts_2.BackColor = System.Drawing.Color.White
        Me.bsp_rechts_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsp_rechts_2.Location = New System.Drawing.Point(550, 590)
        Me.bsp_rechts_2.Name = "bsp_rechts_2"
        Me.bsp_rechts_2.Size = New System.Drawing.Size(232, 17)
        Me.bsp_rechts_2.TabIndex = 50
        Me.bsp_rechts_2.Text = "bsp re 2"
        '
        'beisp_rechts_2
        '
        Me.beisp_rechts_2.BackColor = System.Drawing.Color.White
        Me.beisp_rechts_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beisp_rechts_2.Location = New System.Drawing.Point(550, 607)
        Me.beisp_rechts_2.Name = "beisp_rechts_2"
        Me.beisp_rechts_2.Size = New System.Drawing.Size(232, 65)
        Me.beisp_rechts_2.TabIndex = 51
        Me.beisp_rechts_2.Text = "beispiel rechts 2"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'beschreibung2
        '
        Me.beschreibung2.AutoSize = True
        Me.beschreibung2.BackColor = System.Drawing.SystemColors.Control
        Me.beschreibung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beschreibung2.Location = New System.Drawing.Point(79, 218)
        Me.beschreibung2.MaximumSize = New System.Drawing.Size(700, 0)
        Me.beschreibung2.Name = "beschreibung2"
        Me.beschreibung2.Size = New System.Drawing.Size(118, 20)
        Me.beschreibung2.TabIndex = 52
        Me.beschreibung2.Text = "beschreibung 2"
        '
        'beschreibung3
        '
        Me.beschreibung3.AutoSize = True
        Me.beschreibung3.BackColor = System.Drawing.SystemColors.Control
        Me.beschreibung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beschreibung3.Location = New System.Drawing.Point(79, 255)
        Me.beschreibung3.MaximumSize = New System.Drawing.Size(700, 0)
        Me.beschreibung3.Name = "beschreibung3"
        Me.beschreibung3.Size = New System.Drawing.Size(118, 20)
        Me.beschreibung3.TabIndex = 53
        Me.beschreibung3.Text = "beschreibung 3"
        '
        'beschreibung4
        '
        Me.beschreibung4.AutoSize = True
        Me.beschreibung4.BackColor = System.Drawing.SystemColors.Control
        Me.beschreibung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beschreibung4.Location = New System.Drawing.Point(79, 355)
        Me.beschreibung4.MaximumSize = New System.Drawing.Size(700, 0)
        Me.beschreibung4.Name = "beschreibung4"
        Me.beschreibung4.Size = New System.Drawing.Size(118, 20)
        Me.beschreibung4.TabIndex = 54
        Me.beschreibung4.Text = "beschreibung 4"
        '
        'beschreibung5
        '
        Me.beschreibung5.AutoSize = True
        Me.beschreibung5.BackColor = System.Drawing.SystemColors.Control
        Me.beschreibung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beschreibung5.Location = New System.Drawing.Point(79, 485)
        Me.beschreibung5.MaximumSize = New System.Drawing.Size(700, 0)
        Me.beschreibung5.Name = "beschreibung5"
        Me.beschreibung5.Size = New System.Drawing.Size(118, 20)
        Me.beschreibung5.TabIndex = 55
        Me.beschreibung5.Text = "beschreibung 5"
        '
        'anker_rechts_2
        '
        Me.anker_rechts_2.BackColor = System.Drawing.Color.White
        Me.anker_rechts_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anker_rechts_2.Location = New System.Drawing.Point(549, 500)
        Me.anker_rechts_2.Name = "anker_rechts_2"
        Me.anker_rechts_2.Size = New System.Drawing.Size(232, 90)
        Me.anker_rechts_2.TabIndex = 49
        Me.anker_rechts_2.Text = "anker rechts 2"
        '
        'Kategorie
        '
        Me.Kategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kategorie.ForeColor = System.Drawing.Color.White
        Me.Kategorie.Location = New System.Drawing.Point(218, 58)
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.Size = New System.Drawing.Size(400, 35)
        Me.Kategorie.TabIndex = 106
        Me.Kategorie.Text = "Kategorie"
        Me.Kategorie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ee
        '
        Me.Ee.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ee.ForeColor = System.Drawing.Color.DarkOrange
        Me.Ee.Location = New System.Drawing.Point(333, 73)
        Me.Ee.Name = "Ee"
        Me.Ee.Size = New System.Drawing.Size(30, 39)
        Me.Ee.TabIndex = 108
        Me.Ee.Text = "E"
        '
        'inschätzung
        '
        Me.inschätzung.AutoSize = True
        Me.inschätzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inschätzung.ForeColor = System.Drawing.Color.White
        Me.inschätzung.Location = New System.Drawing.Point(356, 73)
        Me.inschätzung.Name = "inschätzung"
        Me.inschätzung.Size = New System.Drawing.Size(262, 39)
        Me.inschätzung.TabIndex = 111
        Me.inschätzung.Text = "inschätzung der"
        '
        'B
        '
        Me.B.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B.ForeColor = System.Drawing.Color.DarkOrange
        Me.B.Location = New System.Drawing.Point(333, 113)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(31, 39)
        Me.B.TabIndex = 112
        Me.B.Text = "B"
        '
        'A
        '
        Me.A.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A.ForeColor = System.Drawing.Color.DarkOrange
        Me.A.Location = New System.Drawing.Point(333, 153)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(32, 37)
        Me.A.TabIndex = 113
        Me.A.Text = "A"
        '
        'elastung
        '
        Me.elastung.AutoSize = True
        Me.elastung.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elastung.ForeColor = System.Drawing.Color.White
        Me.elastung.Location = New System.Drawing.Point(356, 113)
        Me.elastung.Name = "elastung"
        Me.elastung.Size = New System.Drawing.Size(206, 39)
        Me.elastung.TabIndex = 114
        Me.elastung.Text = "elastung am"
        '
        'rbeitsplatz
        '
        Me.rbeitsplatz.AutoSize = True
        Me.rbeitsplatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbeitsplatz.ForeColor = System.Drawing.Color.White
        Me.rbeitsplatz.Location = New System.Drawing.Point(356, 153)
        Me.rbeitsplatz.Name = "rbeitsplatz"
        Me.rbeitsplatz.Size = New System.Drawing.Size(177, 39)
        Me.rbeitsplatz.TabIndex = 115
        Me.rbeitsplatz.Text = "rbeitsplatz"
        '
        'Verfahren
        '
        Me.Verfahren.AutoSize = True
        Me.Verfahren.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Verfahren.ForeColor = System.Drawing.Color.White
        Me.Verfahren.Location = New System.Drawing.Point(68, 73)
        Me.Verfahren.Name = "Verfahren"
        Me.Verfahren.Size = New System.Drawing.Size(227, 39)
        Me.Verfahren.TabIndex = 116
        Me.Verfahren.Text = "Verfahren zur"
        '
        'MacTrackBar1
        '
        Me.MacTrackBar1.BackColor = System.Drawing.Color.White
        Me.MacTrackBar1.BorderColor = System.Drawing.SystemColors.Control
        Me.MacTrackBar1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacTrackBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.MacTrackBar1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MacTrackBar1.IndentHeight = 6
        Me.MacTrackBar1.LargeChange = 1
        Me.MacTrackBar1.Location = New System.Drawing.Point(74, 218)
        Me.MacTrackBar1.Maximum = 90
        Me.MacTrackBar1.Minimum = 10
        Me.MacTrackBar1.Name = "MacTrackBar1"
        Me.MacTrackBar1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.MacTrackBar1.Size = New System.Drawing.Size(686, 28)
        Me.MacTrackBar1.TabIndex = 118
        Me.MacTrackBar1.TextTickStyle = System.Windows.Forms.TickStyle.None
        Me.MacTrackBar1.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.MacTrackBar1.TickHeight = 1
        Me.MacTrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.MacTrackBar1.TrackerColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.MacTrackBar1.TrackerSize = New System.Drawing.Size(16, 16)
        Me.MacTrackBar1.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.MacTrackBar1.TrackLineHeight = 3
        Me.MacTrackBar1.Value = 10
        '
        'kasten
        '
        Me.kasten.BackColor = System.Drawing.SystemColors.Control
        Me.kasten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasten.Location = New System.Drawing.Point(31, 93)
        Me.kasten.Name = "kasten"
        Me.kasten.Size = New System.Drawing.Size(772, 615)
        Me.kasten.TabIndex = 107
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.White
        Me.RadioButton10.Location = New System.Drawing.Point(553, 104)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 119
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.White
        Me.RadioButton11.Location = New System.Drawing.Point(575, 104)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 120
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.White
        Me.RadioButton12.Location = New System.Drawing.Point(553, 115)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 121
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.White
        Me.RadioButton13.Location = New System.Drawing.Point(573, 115)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 122
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.White
        Me.RadioButton14.Location = New System.Drawing.Point(553, 135)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 123
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.White
        Me.RadioButton15.Location = New System.Drawing.Point(573, 135)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 124
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.White
        Me.RadioButton16.Location = New System.Drawing.Point(553, 153)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 125
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.BackColor = System.Drawing.Color.White
        Me.RadioButton17.Location = New System.Drawing.Point(573, 154)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton17.TabIndex = 126
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.White
        Me.RadioButton18.Location = New System.Drawing.Point(657, 106)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton18.TabIndex = 127
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.BackColor = System.Drawing.Color.White
        Me.RadioButton19.Location = New System.Drawing.Point(677, 106)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton19.TabIndex = 128
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.BackColor = System.Drawing.Color.White
        Me.RadioButton20.Location = New System.Drawing.Point(657, 124)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton20.TabIndex = 129
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.White
        Me.RadioButton21.Location = New System.Drawing.Point(677, 125)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton21.TabIndex = 130
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.White
        Me.RadioButton22.Location = New System.Drawing.Point(657, 142)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton22.TabIndex = 131
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.White
        Me.RadioButton23.Location = New System.Drawing.Point(677, 142)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton23.TabIndex = 132
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.White
        Me.RadioButton24.Location = New System.Drawing.Point(716, 104)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton24.TabIndex = 133
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.White
        Me.RadioButton25.Location = New System.Drawing.Point(736, 104)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton25.TabIndex = 134
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.White
        Me.RadioButton26.Location = New System.Drawing.Point(716, 115)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton26.TabIndex = 135
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.BackColor = System.Drawing.Color.White
        Me.RadioButton27.Location = New System.Drawing.Point(736, 115)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton27.TabIndex = 136
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.White
        Me.RadioButton28.Location = New System.Drawing.Point(716, 134)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton28.TabIndex = 137
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.BackColor = System.Drawing.Color.White
        Me.RadioButton29.Location = New System.Drawing.Point(736, 134)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton29.TabIndex = 138
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'copyright
        '
        Me.copyright.AutoSize = True
        Me.copyright.ForeColor = System.Drawing.Color.White
        Me.copyright.Location = New System.Drawing.Point(360, 708)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(325, 13)
        Me.copyright.TabIndex = 139
        Me.copyright.Text = "(c)   A. Muster, B. Beispiel, Prof. Dr. C. Probe     Musterverband e.V."
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.ForeColor = System.Drawing.Color.White
        Me.version.Location = New System.Drawing.Point(694, 708)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(108, 13)
        Me.version.TabIndex = 140
        Me.version.Text = "Version: EBA 2 - beta"
        '
        'eingabe_firma
        '
        Me.eingabe_firma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eingabe_firma.Location = New System.Drawing.Point(171, 305)
        Me.eingabe_firma.MaxLength = 20
        Me.eingabe_firma.Name = "eingabe_firma"
        Me.eingabe_firma.Size = New System.Drawing.Size(203, 22)
        Me.eingabe_firma.TabIndex = 141
        '
        'Label_firma
        '
        Me.Label_firma.BackColor = System.Drawing.SystemColors.Control
        Me.Label_firma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_firma.Location = New System.Drawing.Point(68, 308)
        Me.Label_firma.Name = "Label_firma"
        Me.Label_firma.Size = New System.Drawing.Size(97, 24)
        Me.Label_firma.TabIndex = 142
        Me.Label_firma.Text = "Firma:"
        Me.Label_firma.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_abteilung
        '
        Me.Label_abteilung.BackColor = System.Drawing.SystemColors.Control
        Me.Label_abteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_abteilung.Location = New System.Drawing.Point(68, 332)
        Me.Label_abteilung.Name = "Label_abteilung"
        Me.Label_abteilung.Size = New System.Drawing.Size(97, 24)
        Me.Label_abteilung.TabIndex = 143
        Me.Label_abteilung.Text = "Abteilung:"
        Me.Label_abteilung.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eingabe_abteilung
        '
        Me.eingabe_abteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eingabe_abteilung.Location = New System.Drawing.Point(171, 329)
        Me.eingabe_abteilung.MaxLength = 20
        Me.eingabe_abteilung.Name = "eingabe_abteilung"
        Me.eingabe_abteilung.Size = New System.Drawing.Size(203, 22)
        Me.eingabe_abteilung.TabIndex = 144
        '
        'Label_arbeitsplatz
        '
        Me.Label_arbeitsplatz.BackColor = System.Drawing.SystemColors.Control
        Me.Label_arbeitsplatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_arbeitsplatz.Location = New System.Drawing.Point(69, 356)
        Me.Label_arbeitsplatz.Name = "Label_arbeitsplatz"
        Me.Label_arbeitsplatz.Size = New System.Drawing.Size(97, 24)
        Me.Label_arbeitsplatz.TabIndex = 145
        Me.Label_arbeitsplatz.Text = "Arbeitsplatz:"
        Me.Label_arbeitsplatz.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eingabe_arbeitsplatz
        '
        Me.eingabe_arbeitsplatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eingabe_arbeitsplatz.Location = New System.Drawing.Point(171, 353)
        Me.eingabe_arbeitsplatz.MaxLength = 20
        Me.eingabe_arbeitsplatz.Name = "eingabe_arbeitsplatz"
        Me.eingabe_arbeitsplatz.Size = New System.Drawing.Size(203, 22)
        Me.eingabe_arbeitsplatz.TabIndex = 146
        '
        'Label_beurteiler
        '
        Me.Label_beurteiler.BackColor = System.Drawing.SystemColors.Control
        Me.Label_beurteiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_beurteiler.Location = New System.Drawing.Point(69, 380)
        Me.Label_beurteiler.Name = "Label_beurteiler"
        Me.Label_beurteiler.Size = New System.Drawing.Size(97, 24)
        Me.Label_beurteiler.TabIndex = 147
        Me.Label_beurteiler.Text = "Beurteiler:"
        Me.Label_beurteiler.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eingabe_beutreiler
        '
        Me.eingabe_beutreiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eingabe_beutreiler.Location = New System.Drawing.Point(171, 377)
        Me.eingabe_beutreiler.MaxLength = 20
        Me.eingabe_beutreiler.Name = "eingabe_beutreiler"
        Me.eingabe_beutreiler.Size = New System.Drawing.Size(203, 22)
        Me.eingabe_beutreiler.TabIndex = 148
        '
        'Label_datum
        '
        Me.Label_datum.BackColor = System.Drawing.SystemColors.Control
        Me.Label_datum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_datum.Location = New System.Drawing.Point(68, 404)
        Me.Label_datum.Name = "Label_datum"
        Me.Label_datum.Size = New System.Drawing.Size(97, 24)
        Me.Label_datum.TabIndex = 149
        Me.Label_datum.Text = "Datum:"
        Me.Label_datum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eingabe_datum
        '
        Me.eingabe_datum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eingabe_datum.Location = New System.Drawing.Point(171, 401)
        Me.eingabe_datum.MaxLength = 20
        Me.eingabe_datum.Name = "eingabe_datum"
        Me.eingabe_datum.Size = New System.Drawing.Size(203, 22)
        Me.eingabe_datum.TabIndex = 150
        '
        'logo
        '
        Me.logo.Image = My.Resources.Resources.Logo_bl_ws_jpg_klein_03
        Me.logo.Location = New System.Drawing.Point(657, 88)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(131, 102)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 117
        Me.logo.TabStop = False
        '
        'Form1
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(837, 738)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.elastung)
        Me.Controls.Add(Me.eingabe_datum)
        Me.Controls.Add(Me.Label_datum)
        Me.Controls.Add(Me.eingabe_beutreiler)
        Me.Controls.Add(Me.Label_beurteiler)
        Me.Controls.Add(Me.eingabe_arbeitsplatz)
        Me.Controls.Add(Me.Label_arbeitsplatz)
        Me.Controls.Add(Me.eingabe_abteilung)
        Me.Controls.Add(Me.Label_abteilung)
        Me.Controls.Add(Me.Label_firma)
        Me.Controls.Add(Me.eingabe_firma)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.copyright)
        Me.Controls.Add(Me.RadioButton29)
        Me.Controls.Add(Me.RadioButton28)
        Me.Controls.Add(Me.RadioButton27)
        Me.Controls.Add(Me.RadioButton26)
        Me.Controls.Add(Me.RadioButton25)
        Me.Controls.Add(Me.RadioButton24)
        Me.Controls.Add(Me.RadioButton23)
        Me.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.RadioButton21)
        Me.Controls.Add(Me.RadioButton20)
        Me.Controls.Add(Me.RadioButton19)
        Me.Controls.Add(Me.RadioButton18)
        Me.Controls.Add(Me.RadioButton17)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.RadioButton14)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.MacTrackBar1)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Verfahren)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.rbeitsplatz)
        Me.Controls.Add(Me.Ee)
        Me.Controls.Add(Me.inschätzung)
        Me.Controls.Add(Me.Kategorie)
        Me.Controls.Add(Me.beschreibung5)
        Me.Controls.Add(Me.beschreibung4)
        Me.Controls.Add(Me.beschreibung3)
        Me.Controls.Add(Me.beschreibung2)
        Me.Controls.Add(Me.beisp_rechts_2)
        Me.Controls.Add(Me.bsp_rechts_2)
        Me.Controls.Add(Me.anker_rechts_2)
        Me.Controls.Add(Me.oder_rechts)
        Me.Controls.Add(Me.beisp_rechts)
        Me.Controls.Add(Me.bsp_rechts)
        Me.Controls.Add(Me.anker_rechts)
        Me.Controls.Add(Me.beisp_mitte_2)
        Me.Controls.Add(Me.bsp_mitte_2)
        Me.Controls.Add(Me.anker_mitte_2)
        Me.Controls.Add(Me.oder_mitte)
        Me.Controls.Add(Me.beisp_mitte)
        Me.Controls.Add(Me.bsp_mitte)
        Me.Controls.Add(Me.anker_mitte)
        Me.Controls.Add(Me.beisp_links_2)
        Me.Controls.Add(Me.bsp_links_2)
        Me.Controls.Add(Me.anker_links_2)
        Me.Controls.Add(Me.oder_links)
        Me.Controls.Add(Me.bsp_links)
        Me.Controls.Add(Me.beisp_links)
        Me.Controls.Add(Me.anker_links)
        Me.Controls.Add(Me.bew_rechts)
        Me.Controls.Add(Me.bew_mitte)
        Me.Controls.Add(Me.bew_links)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.box_rechts)
        Me.Controls.Add(Me.box_mitte)
        Me.Controls.Add(Me.box_links)
        Me.Controls.Add(Me.nr9)
        Me.Controls.Add(Me.nr8)
        Me.Controls.Add(Me.nr7)
        Me.Controls.Add(Me.nr6)
        Me.Controls.Add(Me.nr5)
        Me.Controls.Add(Me.nr4)
        Me.Controls.Add(Me.nr3)
        Me.Controls.Add(Me.nr2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.nr1)
        Me.Controls.Add(Me.beschreibung)
        Me.Controls.Add(Me.überschrift)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.box_oben)
        Me.Controls.Add(Me.kasten)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(845, 714)
        Me.Name = "Form1"
        Me.Text = "EBA 2 - Beta-Version  - Einschätzung der Belastung am Arbeitsplatz"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
