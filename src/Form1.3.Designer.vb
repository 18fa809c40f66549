Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonStartseite As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAuswertung As System.Windows.Forms.ToolStripButton
    Friend WithEvents Drucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtondrucken As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents beschreibung2 As System.Windows.Forms.Label
    Friend WithEvents beschreibung3 As System.Windows.Forms.Label
    Friend WithEvents beschreibung4 As System.Windows.Forms.Label
    Friend WithEvents beschreibung5 As System.Windows.Forms.Label
    Friend WithEvents anker_rechts_2 As System.Windows.Forms.Label
    Friend WithEvents HaltearbeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KörperlicheAbwechslungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerBildschirmarbeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswirkungVonFehlernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnforderungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MangelAnInformationenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArbeitstempoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnterbrechungenStörungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnterstützungDurchKollegenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnterstützungDurchVorgesetzteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntscheidungsspielraumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UmgangMitBestimmtenPersonengruppenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsaufnahmeMengeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsaufnahmeErkennbarkeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsverarbeitungErinnernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsverarbeitungKomplexitätToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsumsetzungSprechenUndSchreibenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsumsetzungAugeHandKoordinationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeitereBelastungsfaktorenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie As System.Windows.Forms.Label
    Friend WithEvents Ee As System.Windows.Forms.Label
    Friend WithEvents inschätzung As System.Windows.Forms.Label
    Friend WithEvents B As System.Windows.Forms.Label
    Friend WithEvents A As System.Windows.Forms.Label
    Friend WithEvents elastung As System.Windows.Forms.Label
    Friend WithEvents rbeitsplatz As System.Windows.Forms.Label
    Friend WithEvents Verfahren As System.Windows.Forms.Label
    Friend WithEvents logo As System.Windows.Forms.PictureBox
End Class
