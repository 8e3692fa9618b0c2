''' <summary>
''' Colour picker. On load the red, green and blue spinners take the colour in commoncolor. Each
''' spinner change repaints F_Farbe. Übernehmen copies that preview back into commoncolor, and
''' Abbruch closes without touching it.
''' </summary>
Public Class Farbauswahl
    Private Sub Me_Load(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Opens on the colour the caller put into commoncolor.
        N_Rot.Value = commoncolor.R
        N_Grün.Value = commoncolor.G
        N_Blau.Value = commoncolor.B
    End Sub
    Private Sub Farbe_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N_Rot.ValueChanged, N_Grün.ValueChanged, N_Blau.ValueChanged
        ' The three-argument FromArgb makes the preview opaque, so any alpha in commoncolor is
        ' dropped.
        F_Farbe.BackColor = Color.FromArgb(N_Rot.Value, N_Grün.Value, N_Blau.Value)
    End Sub
    Private Sub Abbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbruch.Click
        Me.Close()
    End Sub
    Private Sub Übernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Übernehmen.Click
        commoncolor = F_Farbe.BackColor
        Me.Close()
    End Sub
End Class
