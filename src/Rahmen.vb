Public Class Rahmen
    Private Sub M_Einstellungen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Einstellungen.Click
        Einstellungen.ShowDialog()
        ' Only settings taken over with Übernehmen change the background.
        If exitok = True Then Me.BackColor = FarbeHG
    End Sub
    Private Sub M_Bildausrichtung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Bildausrichtung.Click
        ExIf.Show()
    End Sub
End Class
