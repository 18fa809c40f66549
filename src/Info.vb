''' <summary>
''' About window, opened from Hilfe > Info. It shows the title, version and copyright lines as the
''' main form shows them at that moment (in demo mode its version line says demo).
''' </summary>
Public Class Info

    Private Sub Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        titel.Text = Form1.Text
        version.Text = Form1.version.Text
        copyright.Text = Form1.copyright.Text
    End Sub
End Class
