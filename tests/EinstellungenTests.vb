''' <summary>
''' Drives the Einstellungen dialog as a user would. Each test sets the shared module values and
''' queues a reaction with BeimZeigen. It then opens the dialog through Rahmen's menu click, which
''' returns only after the queued reaction presses Übernehmen or Abbruch. Assertions check what the
''' dialog showed, where it stood, and what reached the module fields, exitok and Rahmen's
''' background. Nested BeimZeigen calls handle the colour and path pickers opened by clicks on
''' dialog fields. The tests share the default form instances and the module state, so each sets the
''' values it asserts on.
''' </summary>
Public Class EinstellungenTests
    ''' <summary>
    ''' These are the default instances, so the dialog that Rahmen shows is the same object the
    ''' tests inspect.
    ''' </summary>
    Private ReadOnly rahmen As Rahmen = Formulare.Rahmen
    Private ReadOnly dialog As Einstellungen = Formulare.Einstellungen

    ''' <summary>
    ''' Reads the sixteen shared settings in a fixed order that every expected array follows.
    ''' StärkeSM comes back as an Integer.
    ''' </summary>
    Private Shared Function Werte() As Object()
        Return New Object() {Maßeinheit, AutoHöhe, Ausrichten, Schnittmarken, StärkeSM, ZellenNumerieren, DateiAusgeben, AusgabePfad,
                             NameSchreiben, NameGröße, SpeedVar, FarbeHG, FarbeSM, FarbeHS, FarbeSB, FarbeTX}
    End Function

    ''' <summary>
    ''' Restores the initial values declared in Allgemein, so a test does not depend on what an
    ''' earlier one left behind.
    ''' </summary>
    Private Shared Sub Startwerte()
        Maßeinheit = "P" : AutoHöhe = "N" : Ausrichten = "N" : Schnittmarken = "N" : StärkeSM = 3
        ZellenNumerieren = "N" : DateiAusgeben = "N" : AusgabePfad = "" : NameSchreiben = "N" : NameGröße = "M" : SpeedVar = "L"
        FarbeHG = Color.Ivory : FarbeSM = Color.Silver : FarbeHS = Color.FromArgb(255, 245, 245) : FarbeSB = SystemColors.Window : FarbeTX = Color.Magenta
    End Sub

    <Fact>
    Public Sub Zeigt_die_Werte_neben_Rahmen()
        Maßeinheit = "M" : AutoHöhe = "J" : Ausrichten = "N" : Schnittmarken = "J" : StärkeSM = 7
        ' NameGröße "X" is none of K, M or G, so no size option is expected to be checked.
        ZellenNumerieren = "J" : DateiAusgeben = "N" : AusgabePfad = "/tmp/druck" : NameSchreiben = "J" : NameGröße = "X" : SpeedVar = "S"
        FarbeHG = Color.Red : FarbeSM = Color.Green : FarbeHS = Color.Blue : FarbeSB = Color.Black : FarbeTX = Color.White
        ' Rahmen's left edge is at x 10 and SCREENWIDTH is 3000, which leaves room for the first
        ' showing right beside Rahmen.
        rahmen.Location = New Point(10, 300)
        SCREENWIDTH = 3000
        Dim gezeigt As Object() = Nothing
        Dim lage As New List(Of Rectangle)
        BeimZeigen(dialog, Sub()
                               ' Each "J" shows as a checked box, Maßeinheit "M" checks O_MM, and
                               ' SpeedVar "S" checks O_Schnell.
                               gezeigt = New Object() {dialog.O_Pixel.Checked, dialog.O_MM.Checked, dialog.C_AutoProp.Checked, dialog.C_Ausrichten.Checked,
                                   dialog.C_Schnittmarken.Checked, dialog.StärkeSMK.Value, dialog.C_ZellenNumerieren.Checked, dialog.C_DateiAusgeben.Checked,
                                   dialog.T_Ausgabepfad.Text, dialog.C_NameSchreiben.Checked, dialog.O_Klein.Checked, dialog.O_Mittel.Checked, dialog.O_Groß.Checked,
                                   dialog.O_Schnell.Checked, dialog.O_Langsam.Checked, dialog.F_HG.BackColor, dialog.F_SM.BackColor, dialog.F_HS.BackColor,
                                   dialog.F_SB.BackColor, dialog.F_TX.BackColor}
                               lage.Add(dialog.Bounds)
                               ' Abbruch ends ShowDialog, so the menu click returns and nothing is
                               ' written back.
                               dialog.Abbruch.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        ' StärkeSMK.Value is a Decimal, hence 7D. A boxed Integer 7 would not equal it.
        Assert.Equal(New Object() {False, True, True, False, True, 7D, True, False, "/tmp/druck", True, False, False, False, True, False,
                                   Color.Red, Color.Green, Color.Blue, Color.Black, Color.White}, gezeigt)

        ' Too little room beside Rahmen: 25 px from the screen's right edge instead.
        SCREENWIDTH = rahmen.Right + lage(0).Width + 50
        BeimZeigen(dialog, Sub()
                               lage.Add(dialog.Bounds)
                               ' Übernehmen writes the shown values back, which lets the NameGröße
                               ' check below see whether "X" survives.
                               dialog.Übernehmen.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        ' Both placements align the dialog's bottom with Rahmen's bottom. The first sits 25 px
        ' right of Rahmen.
        Assert.Equal(New Point(rahmen.Right + 25, rahmen.Bottom - lage(0).Height), lage(0).Location)
        ' Worked example: with Rahmen.Right at 410 and a dialog 300 wide, SCREENWIDTH is 760 and
        ' the expected x is 760 - 325 = 435.
        Assert.Equal(New Point(SCREENWIDTH - (lage(1).Width + 25), rahmen.Bottom - lage(1).Height), lage(1).Location)
        ' With no size option checked, Übernehmen keeps NameGröße.
        Assert.Equal("X", NameGröße)
    End Sub

    <Fact>
    Public Sub Übernehmen_schreibt_alles_zurück()
        Startwerte()
        ' Starting from False means only Übernehmen can turn exitok True.
        exitok = False
        BeimZeigen(dialog, Sub()
                               ' Every one of the sixteen controls is moved away from its
                               ' Startwerte state, so each write-back is visible.
                               dialog.O_MM.Checked = True : dialog.C_AutoProp.Checked = True : dialog.C_Ausrichten.Checked = True
                               dialog.C_Schnittmarken.Checked = True : dialog.StärkeSMK.Value = 9 : dialog.C_ZellenNumerieren.Checked = True
                               dialog.C_DateiAusgeben.Checked = True : dialog.T_Ausgabepfad.Text = "/tmp/aus" : dialog.C_NameSchreiben.Checked = True
                               dialog.O_Groß.Checked = True : dialog.O_Schnell.Checked = True
                               dialog.F_HG.BackColor = Color.Navy : dialog.F_SM.BackColor = Color.Red : dialog.F_HS.BackColor = Color.Green
                               dialog.F_SB.BackColor = Color.Blue : dialog.F_TX.BackColor = Color.Black
                               dialog.Übernehmen.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        ' Checked boxes become "J", O_Groß gives "G", O_Schnell gives "S", and the spinner's 9 is
        ' stored as an Integer.
        Assert.Equal(New Object() {"M", "J", "J", "J", 9, "J", "J", "/tmp/aus", "J", "G", "S",
                                   Color.Navy, Color.Red, Color.Green, Color.Blue, Color.Black}, Werte())
        Assert.True(exitok)
        ' Rahmen takes FarbeHG only because exitok is True when ShowDialog returns.
        Assert.Equal(Color.Navy, rahmen.BackColor)
    End Sub

    <Fact>
    Public Sub Abbruch_lässt_alles_wie_es_war()
        Startwerte()
        ' exitok is preset True and Rahmen white, so Abbruch must reset exitok and leave the
        ' background alone.
        exitok = True
        Dim vorher As Object() = Werte()
        rahmen.BackColor = Color.White
        BeimZeigen(dialog, Sub()
                               ' Controls are edited before Abbruch, which must discard the edits.
                               dialog.O_MM.Checked = True : dialog.C_AutoProp.Checked = True : dialog.StärkeSMK.Value = 9
                               dialog.T_Ausgabepfad.Text = "/tmp/aus" : dialog.O_Klein.Checked = True : dialog.F_HG.BackColor = Color.Navy
                               dialog.Abbruch.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        Assert.Equal(vorher, Werte())
        Assert.False(exitok)
        Assert.Equal(Color.White, rahmen.BackColor)
    End Sub

    <Fact>
    Public Sub Farbauswahl_Übernehmen_färbt_das_Feld()
        Dim farbe As Farbauswahl = Formulare.Farbauswahl
        ' A distinct FarbeHG lets the picker's opening colour be traced back to the F_HG field.
        FarbeHG = Color.FromArgb(1, 2, 3)
        Dim geöffnet, gezeigt As Color
        BeimZeigen(dialog, Sub()
                               ' Registered before Klicke, so the picker opened by the click finds
                               ' its reaction waiting. The click returns only after the picker
                               ' closes, because gezeigt already holds the new colour.
                               BeimZeigen(farbe, Sub()
                                                     geöffnet = farbe.F_Farbe.BackColor
                                                     ' Each spinner change repaints F_Farbe, which
                                                     ' Übernehmen then copies into commoncolor.
                                                     farbe.N_Rot.Value = 10 : farbe.N_Grün.Value = 20 : farbe.N_Blau.Value = 30
                                                     farbe.Übernehmen.PerformClick()
                                                 End Sub)
                               Klicke(dialog.F_HG)
                               gezeigt = dialog.F_HG.BackColor
                               dialog.Übernehmen.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        Assert.Equal(Color.FromArgb(1, 2, 3), geöffnet)
        Assert.Equal(Color.FromArgb(10, 20, 30), gezeigt)
        ' The new colour reaches FarbeHG only through the dialog's own Übernehmen.
        Assert.Equal(Color.FromArgb(10, 20, 30), FarbeHG)
    End Sub

    <Fact>
    Public Sub Farbauswahl_Abbruch_lässt_das_Feld()
        Dim farbe As Farbauswahl = Formulare.Farbauswahl
        FarbeSM = Color.FromArgb(1, 2, 3) : FarbeTX = Color.FromArgb(4, 5, 6)
        Dim geöffnet As New List(Of Color)
        Dim gezeigt As Color
        ' The same reaction serves both openings: it records the colour the spinners load, changes
        ' red, then cancels.
        Dim antwort = Sub()
                          geöffnet.Add(Color.FromArgb(farbe.N_Rot.Value, farbe.N_Grün.Value, farbe.N_Blau.Value))
                          farbe.N_Rot.Value = 10
                          farbe.Abbruch.PerformClick()
                      End Sub
        BeimZeigen(dialog, Sub()
                               BeimZeigen(farbe, antwort)
                               Klicke(dialog.F_SM)
                               ' After the picker's Abbruch, the field keeps (1, 2, 3) despite red
                               ' being set to 10.
                               gezeigt = dialog.F_SM.BackColor
                               ' Opened again, it shows the new field's colour, not the last one's.
                               BeimZeigen(farbe, antwort)
                               Klicke(dialog.F_TX)
                               dialog.Abbruch.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        Assert.Equal(Color.FromArgb(1, 2, 3), gezeigt)
        ' The second opening loads FarbeTX's (4, 5, 6), not the (1, 2, 3) left in commoncolor, so
        ' each click must load commoncolor from the clicked field.
        Assert.Equal(New Color() {Color.FromArgb(1, 2, 3), Color.FromArgb(4, 5, 6)}, geöffnet)
    End Sub

    <Fact>
    Public Sub Pfadwahl_Übernehmen_setzt_den_Ausgabepfad()
        Dim pfad As Pfadwahl = Formulare.Pfadwahl
        ' Clicking T_Ausgabepfad opens Pfadwahl, which must start on this value.
        AusgabePfad = "/tmp/alt"
        Dim geöffnet As String = Nothing, gezeigt As String = Nothing
        BeimZeigen(dialog, Sub()
                               BeimZeigen(pfad, Sub()
                                                    geöffnet = pfad.T_Pfad.Text
                                                    pfad.T_Pfad.Text = "/tmp/neu"
                                                    pfad.Übernehmen.PerformClick()
                                                End Sub)
                               Klicke(dialog.T_Ausgabepfad)
                               gezeigt = dialog.T_Ausgabepfad.Text
                               dialog.Übernehmen.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        ' Pfadwahl's Übernehmen sets AusgabePfad directly, and the dialog's text box then shows
        ' the new path.
        Assert.Equal(New String() {"/tmp/alt", "/tmp/neu", "/tmp/neu"}, New String() {geöffnet, gezeigt, AusgabePfad})
    End Sub

    <Fact>
    Public Sub Pfadwahl_Abbruch_lässt_den_Ausgabepfad()
        Dim pfad As Pfadwahl = Formulare.Pfadwahl
        AusgabePfad = "/tmp/alt"
        Dim gezeigt As String = Nothing, danach As String = Nothing
        BeimZeigen(dialog, Sub()
                               BeimZeigen(pfad, Sub()
                                                    pfad.T_Pfad.Text = "/tmp/neu"
                                                    pfad.Abbruch.PerformClick()
                                                End Sub)
                               Klicke(dialog.T_Ausgabepfad)
                               gezeigt = dialog.T_Ausgabepfad.Text
                               ' Read while Einstellungen is still open, so this checks Pfadwahl's
                               ' Abbruch alone rather than the outer dialog's.
                               danach = AusgabePfad
                               dialog.Abbruch.PerformClick()
                           End Sub)
        rahmen.M_Einstellungen.PerformClick()
        Assert.Equal(New String() {"/tmp/alt", "/tmp/alt"}, New String() {gezeigt, danach})
    End Sub
End Class
