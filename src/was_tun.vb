''' <summary>
''' Three click handlers record a choice in two public integer flags: eba_verlassen sets schliessen
''' to 1 without closing, neu_anlegen closes and clears schliessen, and datei_oeffnen sets both
''' flags to 1, then closes.
''' </summary>
Public Class was_tun
    Public oeffnen As Integer = 0
    Public schliessen As Integer = 0

    Private Sub eba_verlassen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eba_verlassen.Click
        schliessen = 1
    End Sub

    Private Sub neu_anlegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles neu_anlegen.Click
        Me.Close()
        schliessen = 0
    End Sub

    Public Sub datei_oeffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datei_oeffnen.Click
        schliessen = 1
        oeffnen = 1
        Me.Close()
    End Sub
End Class
