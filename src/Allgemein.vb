''' <summary>
''' Programmweite Einstellungen, die Einstellungen anzeigt und übernimmt.
''' Schalter: "J"/"N"; Maßeinheit "P"/"M"; NameGröße "K"/"M"/"G"; SpeedVar "S"/"L".
''' </summary>
Public Module Allgemein
    Public SCREENWIDTH As Integer = Screen.PrimaryScreen.Bounds.Width
    Public Maßeinheit As String = "P"
    Public AutoHöhe As String = "N"
    Public Ausrichten As String = "N"
    Public Schnittmarken As String = "N"
    Public StärkeSM As Integer = 3
    Public ZellenNumerieren As String = "N"
    Public DateiAusgeben As String = "N"
    Public AusgabePfad As String = ""
    Public NameSchreiben As String = "N"
    Public NameGröße As String = "M"
    Public SpeedVar As String = "L"
    Public FarbeHG As Color = Color.Ivory
    Public FarbeSM As Color = Color.Silver
    Public FarbeHS As Color = Color.FromArgb(255, 245, 245)
    Public FarbeSB As Color = SystemColors.Window
    Public FarbeTX As Color = Color.Magenta
    ''' <summary>Trägt eine Farbe in Farbauswahl hinein und wieder heraus.</summary>
    Public commoncolor As Color
    ''' <summary>True, wenn der letzte Dialog mit Übernehmen geschlossen wurde.</summary>
    Public exitok As Boolean
End Module
