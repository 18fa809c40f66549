''' <summary>
''' One short test for each job of the program, each started as the user starts it.
''' </summary>
Public Class Auftraege

    <Test>
    Public Sub Job01_Start_MyApplicationErzeugtForm1MitFreischaltungDarueber()
        Dim haupt = Starte()
        Assert.That(haupt, [Is].SameAs(Formulare.Form1))
        Assert.That(haupt.Visible, [Is].True)
        Assert.That(Formulare.freischaltung.demo, [Is].True)
    End Sub
End Class
