''' <summary>
''' Path dialog for the shared AusgabePfad. It opens on the current path. Übernehmen stores the
''' edited text, and Abbruch closes leaving the path unchanged.
''' </summary>
Public Class Pfadwahl
    Private Sub Me_Load(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        T_Pfad.Text = AusgabePfad
    End Sub
    Private Sub Abbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbruch.Click
        Me.Close()
    End Sub
    Private Sub Übernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Übernehmen.Click
        AusgabePfad = T_Pfad.Text
        Me.Close()
    End Sub
End Class
