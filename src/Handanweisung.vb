''' <summary>
''' Window with the notice about the manual, opened from Hilfe > Handanweisung.
''' </summary>
Public Class Handanweisung

End Class
