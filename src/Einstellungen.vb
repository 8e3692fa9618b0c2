' A settings dialog that loads shared global settings into its controls, lets the user edit them,
' and writes them back only on Übernehmen. Flags are stored as single-letter strings ("J"/"N",
' "P"/"M" and so on), and colours are stored directly. The colour and path fields are edited in
' the modal dialogs Farbauswahl and Pfadwahl. Both buttons set exitok before closing so the caller
' can tell whether the values were applied.
Option Explicit On

Public Class Einstellungen
    Dim formload As Boolean = True
    Private Sub Me_Load(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The bottom edge lines up with Rahmen. With Rahmen.Right 800, Width 300 and SCREENWIDTH
        ' 1280, the test 1150 < 1280 passes and Left becomes 825. With SCREENWIDTH 1024 the test
        ' fails and Left becomes 1024 - 325 = 699.
        Me.Top = Rahmen.Bottom - Me.Height
        If Rahmen.Right + Me.Width + 50 < SCREENWIDTH Then
            Me.Left = Rahmen.Right + 25
        Else
            Me.Left = SCREENWIDTH - (Me.Width + 25)
        End If
        ' Only "P" selects pixels, and every other stored value checks the millimetre option.
        O_Pixel.Checked = IIf(Maßeinheit = "P", True, False)
        O_MM.Checked = IIf(Maßeinheit = "P", False, True)
        C_AutoProp.Checked = IIf(AutoHöhe = "J", True, False)
        C_Ausrichten.Checked = IIf(Ausrichten = "J", True, False)
        C_Schnittmarken.Checked = IIf(Schnittmarken = "J", True, False)
        StärkeSMK.Value = StärkeSM
        C_ZellenNumerieren.Checked = IIf(ZellenNumerieren = "J", True, False)
        C_DateiAusgeben.Checked = IIf(DateiAusgeben = "J", True, False)
        T_Ausgabepfad.Text = AusgabePfad
        C_NameSchreiben.Checked = IIf(NameSchreiben = "J", True, False)
        ' A NameGröße other than K, M or G leaves all three options unchecked, and Übernehmen then
        ' keeps the old value. SpeedVar behaves the same way.
        O_Klein.Checked = IIf(NameGröße = "K", True, False)
        O_Mittel.Checked = IIf(NameGröße = "M", True, False)
        O_Groß.Checked = IIf(NameGröße = "G", True, False)
        O_Schnell.Checked = IIf(SpeedVar = "S", True, False)
        O_Langsam.Checked = IIf(SpeedVar = "L", True, False)
        F_HG.BackColor = FarbeHG
        F_SM.BackColor = FarbeSM
        F_HS.BackColor = FarbeHS
        F_SB.BackColor = FarbeSB
        F_TX.BackColor = FarbeTX
        formload = False
    End Sub
    Private Sub HG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F_HG.Click
        ' commoncolor carries the colour both ways. It seeds the modal Farbauswahl dialog and is
        ' read back once that dialog closes.
        commoncolor = F_HG.BackColor
        Farbauswahl.ShowDialog()
        F_HG.BackColor = commoncolor
    End Sub
    Private Sub SM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F_SM.Click
        commoncolor = F_SM.BackColor
        Farbauswahl.ShowDialog()
        F_SM.BackColor = commoncolor
    End Sub
    Private Sub HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F_HS.Click
        commoncolor = F_HS.BackColor
        Farbauswahl.ShowDialog()
        F_HS.BackColor = commoncolor
    End Sub
    Private Sub SB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F_SB.Click
        commoncolor = F_SB.BackColor
        Farbauswahl.ShowDialog()
        F_SB.BackColor = commoncolor
    End Sub
    Private Sub TX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F_TX.Click
        commoncolor = F_TX.BackColor
        Farbauswahl.ShowDialog()
        F_TX.BackColor = commoncolor
    End Sub
    Private Sub T_Ausgabepfad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Ausgabepfad.Click
        Pfadwahl.ShowDialog()
        ' The field is refreshed from AusgabePfad, so a chosen path must arrive through that
        ' global.
        T_Ausgabepfad.Text = AusgabePfad
    End Sub
    Private Sub Abbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbruch.Click
        ' None of the form's values are copied back, so the globals keep their prior state.
        exitok = False
        Me.Close()
    End Sub
    Private Sub Übernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Übernehmen.Click
        Maßeinheit = IIf(O_Pixel.Checked = True, "P", "M")
        AutoHöhe = IIf(C_AutoProp.Checked = True, "J", "N")
        Ausrichten = IIf(C_Ausrichten.Checked = True, "J", "N")
        Schnittmarken = IIf(C_Schnittmarken.Checked = True, "J", "N")
        StärkeSM = StärkeSMK.Value
        ZellenNumerieren = IIf(C_ZellenNumerieren.Checked = True, "J", "N")
        DateiAusgeben = IIf(C_DateiAusgeben.Checked = True, "J", "N")
        AusgabePfad = T_Ausgabepfad.Text
        NameSchreiben = IIf(C_NameSchreiben.Checked = True, "J", "N")
        If O_Klein.Checked = True Then NameGröße = "K"
        If O_Mittel.Checked = True Then NameGröße = "M"
        If O_Groß.Checked = True Then NameGröße = "G"
        If O_Schnell.Checked = True Then SpeedVar = "S"
        If O_Langsam.Checked = True Then SpeedVar = "L"
        FarbeHG = F_HG.BackColor
        FarbeSM = F_SM.BackColor
        FarbeHS = F_HS.BackColor
        FarbeSB = F_SB.BackColor
        FarbeTX = F_TX.BackColor
        exitok = True
        Me.Close()
    End Sub

End Class
