''' <summary>
''' Trennlinie: eine vertiefte waagrechte 3D-Linie über die ganze Breite, dunkel über hell.
''' </summary>
Public Class Linie3D
    Inherits Control

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim y As Integer = Me.Height \ 2
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, y - 1, Me.Width, y - 1)
        e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, y, Me.Width, y)
    End Sub
End Class
