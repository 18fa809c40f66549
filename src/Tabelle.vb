''' <summary>
''' Defines the Tabelle class; its body declares no members or logic.
''' </summary>
Public Class Tabelle

End Class
