<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Einstellungen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.F_HS = New System.Windows.Forms.Label()
        Me.F_HG = New System.Windows.Forms.Label()
        Me.F_SB = New System.Windows.Forms.Label()
        Me.F_TX = New System.Windows.Forms.Label()
        Me.C_AutoProp = New System.Windows.Forms.CheckBox()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.C_DateiAusgeben = New System.Windows.Forms.CheckBox()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.C_Schnittmarken = New System.Windows.Forms.CheckBox()
        Me.F_SM = New System.Windows.Forms.Label()
        Me.StärkeSMK = New System.Windows.Forms.NumericUpDown()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.C_NameSchreiben = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.O_Groß = New System.Windows.Forms.RadioButton()
        Me.O_Mittel = New System.Windows.Forms.RadioButton()
        Me.O_Klein = New System.Windows.Forms.RadioButton()
        Me.Abbruch = New System.Windows.Forms.Button()
        Me.Übernehmen = New System.Windows.Forms.Button()
        Me.T_Ausgabepfad = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.O_Schnell = New System.Windows.Forms.RadioButton()
        Me.O_Langsam = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C_ZellenNumerieren = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.C_Ausrichten = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.O_MM = New System.Windows.Forms.RadioButton()
        Me.O_Pixel = New System.Windows.Forms.RadioButton()
        Me.Linie3D1 = New DruckFotoArchiv.Linie3D()
        Me.Linie3D3 = New DruckFotoArchiv.Linie3D()
        Me.Linie3D2 = New DruckFotoArchiv.Linie3D()
        CType(Me.StärkeSMK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'F_HS
        '
        Me.F_HS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.F_HS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_HS.Location = New System.Drawing.Point(134, 72)
        Me.F_HS.Name = "F_HS"
        Me.F_HS.Size = New System.Drawing.Size(32, 20)
        Me.F_HS.TabIndex = 8
        Me.F_HS.Text = "   "
        '
        'F_HG
        '
        Me.F_HG.BackColor = System.Drawing.Color.Ivory
        Me.F_HG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_HG.Location = New System.Drawing.Point(134, 22)
        Me.F_HG.Name = "F_HG"
        Me.F_HG.Size = New System.Drawing.Size(32, 20)
        Me.F_HG.TabIndex = 6
        Me.F_HG.Text = "   "
        '
        'F_SB
        '
        Me.F_SB.BackColor = System.Drawing.SystemColors.Window
        Me.F_SB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_SB.Location = New System.Drawing.Point(134, 97)
        Me.F_SB.Name = "F_SB"
        Me.F_SB.Size = New System.Drawing.Size(32, 20)
        Me.F_SB.TabIndex = 9
        Me.F_SB.Text = "   "
        '
        'F_TX
        '
        Me.F_TX.BackColor = System.Drawing.Color.Magenta
        Me.F_TX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_TX.Location = New System.Drawing.Point(134, 122)
        Me.F_TX.Name = "F_TX"
        Me.F_TX.Size = New System.Drawing.Size(32, 20)
        Me.F_TX.TabIndex = 10
        Me.F_TX.Text = "   "
        '
        'C_AutoProp
        '
        Me.C_AutoProp.AutoSize = True
        Me.C_AutoProp.Location = New System.Drawing.Point(248, 68)
        Me.C_AutoProp.Name = "C_AutoProp"
        Me.C_AutoProp.Size = New System.Drawing.Size(15, 14)
        Me.C_AutoProp.TabIndex = 1
        Me.C_AutoProp.UseVisualStyleBackColor = True
        '
        'Label02
        '
        Me.Label02.AutoSize = True
        Me.Label02.Location = New System.Drawing.Point(41, 68)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(189, 13)
        Me.Label02.TabIndex = 249
        Me.Label02.Text = "Bildhöhe proportional zur Breite ändern"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(174, 13)
        Me.Label7.TabIndex = 318
        Me.Label7.Text = "Seitengrafik als jpg-Datei ausgeben"
        '
        'C_DateiAusgeben
        '
        Me.C_DateiAusgeben.AutoSize = True
        Me.C_DateiAusgeben.Location = New System.Drawing.Point(219, 8)
        Me.C_DateiAusgeben.Name = "C_DateiAusgeben"
        Me.C_DateiAusgeben.Size = New System.Drawing.Size(15, 14)
        Me.C_DateiAusgeben.TabIndex = 0
        Me.C_DateiAusgeben.UseVisualStyleBackColor = True
        '
        'Label03
        '
        Me.Label03.AutoSize = True
        Me.Label03.Location = New System.Drawing.Point(41, 133)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(122, 13)
        Me.Label03.TabIndex = 320
        Me.Label03.Text = "Schnittmarken erzeugen"
        '
        'C_Schnittmarken
        '
        Me.C_Schnittmarken.AutoSize = True
        Me.C_Schnittmarken.Location = New System.Drawing.Point(248, 133)
        Me.C_Schnittmarken.Name = "C_Schnittmarken"
        Me.C_Schnittmarken.Size = New System.Drawing.Size(15, 14)
        Me.C_Schnittmarken.TabIndex = 3
        Me.C_Schnittmarken.UseVisualStyleBackColor = True
        '
        'F_SM
        '
        Me.F_SM.BackColor = System.Drawing.Color.Silver
        Me.F_SM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_SM.Location = New System.Drawing.Point(134, 47)
        Me.F_SM.Name = "F_SM"
        Me.F_SM.Size = New System.Drawing.Size(32, 20)
        Me.F_SM.TabIndex = 7
        Me.F_SM.Text = "   "
        '
        'StärkeSMK
        '
        Me.StärkeSMK.Location = New System.Drawing.Point(218, 155)
        Me.StärkeSMK.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.StärkeSMK.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StärkeSMK.Name = "StärkeSMK"
        Me.StärkeSMK.Size = New System.Drawing.Size(45, 20)
        Me.StärkeSMK.TabIndex = 4
        Me.StärkeSMK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StärkeSMK.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label04
        '
        Me.Label04.AutoSize = True
        Me.Label04.Location = New System.Drawing.Point(41, 157)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(109, 13)
        Me.Label04.TabIndex = 323
        Me.Label04.Text = "Stärke Schnittmarken"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 13)
        Me.Label10.TabIndex = 330
        Me.Label10.Text = "Bildname unter das Bild schreiben"
        '
        'C_NameSchreiben
        '
        Me.C_NameSchreiben.AutoSize = True
        Me.C_NameSchreiben.Location = New System.Drawing.Point(219, 8)
        Me.C_NameSchreiben.Name = "C_NameSchreiben"
        Me.C_NameSchreiben.Size = New System.Drawing.Size(15, 14)
        Me.C_NameSchreiben.TabIndex = 0
        Me.C_NameSchreiben.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.O_Groß)
        Me.Panel2.Controls.Add(Me.O_Mittel)
        Me.Panel2.Controls.Add(Me.O_Klein)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.C_NameSchreiben)
        Me.Panel2.Location = New System.Drawing.Point(28, 271)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(463, 32)
        Me.Panel2.TabIndex = 12
        '
        'O_Groß
        '
        Me.O_Groß.AutoSize = True
        Me.O_Groß.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O_Groß.Location = New System.Drawing.Point(399, 7)
        Me.O_Groß.Name = "O_Groß"
        Me.O_Groß.Size = New System.Drawing.Size(48, 17)
        Me.O_Groß.TabIndex = 3
        Me.O_Groß.Text = "Groß"
        Me.O_Groß.UseVisualStyleBackColor = True
        '
        'O_Mittel
        '
        Me.O_Mittel.AutoSize = True
        Me.O_Mittel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O_Mittel.Checked = True
        Me.O_Mittel.Location = New System.Drawing.Point(335, 7)
        Me.O_Mittel.Name = "O_Mittel"
        Me.O_Mittel.Size = New System.Drawing.Size(50, 17)
        Me.O_Mittel.TabIndex = 2
        Me.O_Mittel.TabStop = True
        Me.O_Mittel.Text = "Mittel"
        Me.O_Mittel.UseVisualStyleBackColor = True
        '
        'O_Klein
        '
        Me.O_Klein.AutoSize = True
        Me.O_Klein.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O_Klein.Location = New System.Drawing.Point(278, 7)
        Me.O_Klein.Name = "O_Klein"
        Me.O_Klein.Size = New System.Drawing.Size(48, 17)
        Me.O_Klein.TabIndex = 1
        Me.O_Klein.Text = "Klein"
        Me.O_Klein.UseVisualStyleBackColor = True
        '
        'Abbruch
        '
        Me.Abbruch.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Abbruch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Abbruch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Abbruch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Abbruch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Abbruch.Image = My.Resources.Resources.ButtonCyan
        Me.Abbruch.Location = New System.Drawing.Point(292, 361)
        Me.Abbruch.Margin = New System.Windows.Forms.Padding(2)
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(94, 25)
        Me.Abbruch.TabIndex = 14
        Me.Abbruch.Text = "Abbruch"
        Me.Abbruch.UseVisualStyleBackColor = False
        '
        'Übernehmen
        '
        Me.Übernehmen.BackColor = System.Drawing.SystemColors.Control
        Me.Übernehmen.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Übernehmen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Übernehmen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Übernehmen.Image = My.Resources.Resources.ButtonCyan
        Me.Übernehmen.Location = New System.Drawing.Point(398, 361)
        Me.Übernehmen.Margin = New System.Windows.Forms.Padding(2)
        Me.Übernehmen.Name = "Übernehmen"
        Me.Übernehmen.Size = New System.Drawing.Size(94, 25)
        Me.Übernehmen.TabIndex = 15
        Me.Übernehmen.Text = "Übernehmen"
        Me.Übernehmen.UseVisualStyleBackColor = False
        '
        'T_Ausgabepfad
        '
        Me.T_Ausgabepfad.BackColor = System.Drawing.SystemColors.Window
        Me.T_Ausgabepfad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Ausgabepfad.Location = New System.Drawing.Point(245, 5)
        Me.T_Ausgabepfad.Name = "T_Ausgabepfad"
        Me.T_Ausgabepfad.Size = New System.Drawing.Size(204, 20)
        Me.T_Ausgabepfad.TabIndex = 1
        Me.T_Ausgabepfad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.O_Schnell)
        Me.Panel3.Controls.Add(Me.O_Langsam)
        Me.Panel3.Location = New System.Drawing.Point(28, 311)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(463, 32)
        Me.Panel3.TabIndex = 13
        Me.Panel3.TabStop = True
        '
        'O_Schnell
        '
        Me.O_Schnell.AutoSize = True
        Me.O_Schnell.Location = New System.Drawing.Point(241, 6)
        Me.O_Schnell.Name = "O_Schnell"
        Me.O_Schnell.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.O_Schnell.Size = New System.Drawing.Size(206, 17)
        Me.O_Schnell.TabIndex = 1
        Me.O_Schnell.Text = "Schneller Aufbau, geminderte Qualität "
        Me.O_Schnell.UseVisualStyleBackColor = True
        '
        'O_Langsam
        '
        Me.O_Langsam.AutoSize = True
        Me.O_Langsam.Checked = True
        Me.O_Langsam.Location = New System.Drawing.Point(10, 6)
        Me.O_Langsam.Name = "O_Langsam"
        Me.O_Langsam.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.O_Langsam.Size = New System.Drawing.Size(185, 17)
        Me.O_Langsam.TabIndex = 0
        Me.O_Langsam.TabStop = True
        Me.O_Langsam.Text = "Langsamer Aufbau, beste Qualität"
        Me.O_Langsam.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(33, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 344
        Me.Label12.Text = "Hintergrund"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(33, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 345
        Me.Label13.Text = "Schnittmarken"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(33, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 13)
        Me.Label14.TabIndex = 346
        Me.Label14.Text = "Hintergrund Sim."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(33, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 347
        Me.Label15.Text = "Simuliertes Bild"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(33, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 348
        Me.Label16.Text = "Bildnummern"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.F_SM)
        Me.GroupBox1.Controls.Add(Me.F_TX)
        Me.GroupBox1.Controls.Add(Me.F_SB)
        Me.GroupBox1.Controls.Add(Me.F_HG)
        Me.GroupBox1.Controls.Add(Me.F_HS)
        Me.GroupBox1.Location = New System.Drawing.Point(294, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(197, 154)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Farben"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 13)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "Nummern freier Zellen anzeigen"
        '
        'C_ZellenNumerieren
        '
        Me.C_ZellenNumerieren.AutoSize = True
        Me.C_ZellenNumerieren.Location = New System.Drawing.Point(248, 202)
        Me.C_ZellenNumerieren.Name = "C_ZellenNumerieren"
        Me.C_ZellenNumerieren.Size = New System.Drawing.Size(15, 14)
        Me.C_ZellenNumerieren.TabIndex = 5
        Me.C_ZellenNumerieren.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.T_Ausgabepfad)
        Me.Panel1.Controls.Add(Me.C_DateiAusgeben)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(28, 232)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 32)
        Me.Panel1.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 13)
        Me.Label4.TabIndex = 353
        Me.Label4.Text = "Bilder mit anderer Ausrichtung drehen"
        '
        'C_Ausrichten
        '
        Me.C_Ausrichten.AutoSize = True
        Me.C_Ausrichten.Location = New System.Drawing.Point(248, 91)
        Me.C_Ausrichten.Name = "C_Ausrichten"
        Me.C_Ausrichten.Size = New System.Drawing.Size(15, 14)
        Me.C_Ausrichten.TabIndex = 2
        Me.C_Ausrichten.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 13)
        Me.Label3.TabIndex = 355
        Me.Label3.Text = "Bildbreite, Bildhöhe und Rand  der Zellen"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.O_MM)
        Me.Panel4.Controls.Add(Me.O_Pixel)
        Me.Panel4.Location = New System.Drawing.Point(242, 21)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(147, 20)
        Me.Panel4.TabIndex = 0
        '
        'O_MM
        '
        Me.O_MM.AutoSize = True
        Me.O_MM.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O_MM.Location = New System.Drawing.Point(79, 2)
        Me.O_MM.Name = "O_MM"
        Me.O_MM.Size = New System.Drawing.Size(52, 17)
        Me.O_MM.TabIndex = 1
        Me.O_MM.Text = "in mm"
        Me.O_MM.UseVisualStyleBackColor = True
        '
        'O_Pixel
        '
        Me.O_Pixel.AutoSize = True
        Me.O_Pixel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O_Pixel.Checked = True
        Me.O_Pixel.Location = New System.Drawing.Point(5, 1)
        Me.O_Pixel.Name = "O_Pixel"
        Me.O_Pixel.Size = New System.Drawing.Size(58, 17)
        Me.O_Pixel.TabIndex = 0
        Me.O_Pixel.TabStop = True
        Me.O_Pixel.Text = "in Pixel"
        Me.O_Pixel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.O_Pixel.UseVisualStyleBackColor = True
        '
        'Linie3D1
        '
        Me.Linie3D1.Location = New System.Drawing.Point(41, 50)
        Me.Linie3D1.Name = "Linie3D1"
        Me.Linie3D1.Size = New System.Drawing.Size(220, 10)
        Me.Linie3D1.TabIndex = 356
        '
        'Linie3D3
        '
        Me.Linie3D3.Location = New System.Drawing.Point(44, 187)
        Me.Linie3D3.Name = "Linie3D3"
        Me.Linie3D3.Size = New System.Drawing.Size(219, 10)
        Me.Linie3D3.TabIndex = 338
        '
        'Linie3D2
        '
        Me.Linie3D2.Location = New System.Drawing.Point(44, 117)
        Me.Linie3D2.Name = "Linie3D2"
        Me.Linie3D2.Size = New System.Drawing.Size(220, 10)
        Me.Linie3D2.TabIndex = 337
        '
        'Einstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 407)
        Me.ControlBox = False
        Me.Controls.Add(Me.Linie3D1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.C_Ausrichten)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.C_ZellenNumerieren)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Linie3D3)
        Me.Controls.Add(Me.StärkeSMK)
        Me.Controls.Add(Me.Linie3D2)
        Me.Controls.Add(Me.Label04)
        Me.Controls.Add(Me.Label03)
        Me.Controls.Add(Me.C_Schnittmarken)
        Me.Controls.Add(Me.Abbruch)
        Me.Controls.Add(Me.Übernehmen)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label02)
        Me.Controls.Add(Me.C_AutoProp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Einstellungen"
        Me.Text = "Einstellungen"
        CType(Me.StärkeSMK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents F_HS As System.Windows.Forms.Label
    Friend WithEvents F_HG As System.Windows.Forms.Label
    Friend WithEvents F_SB As System.Windows.Forms.Label
    Friend WithEvents F_TX As System.Windows.Forms.Label
    Friend WithEvents C_AutoProp As System.Windows.Forms.CheckBox
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents C_DateiAusgeben As System.Windows.Forms.CheckBox
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents C_Schnittmarken As System.Windows.Forms.CheckBox
    Friend WithEvents F_SM As System.Windows.Forms.Label
    Friend WithEvents StärkeSMK As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents C_NameSchreiben As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents O_Groß As System.Windows.Forms.RadioButton
    Friend WithEvents O_Mittel As System.Windows.Forms.RadioButton
    Friend WithEvents O_Klein As System.Windows.Forms.RadioButton
    Friend WithEvents Abbruch As System.Windows.Forms.Button
    Friend WithEvents Übernehmen As System.Windows.Forms.Button
    Friend WithEvents Linie3D2 As Linie3D
    Friend WithEvents Linie3D3 As Linie3D
    Friend WithEvents T_Ausgabepfad As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents O_Schnell As System.Windows.Forms.RadioButton
    Friend WithEvents O_Langsam As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C_ZellenNumerieren As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents C_Ausrichten As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents O_MM As System.Windows.Forms.RadioButton
    Friend WithEvents O_Pixel As System.Windows.Forms.RadioButton
    Friend WithEvents Linie3D1 As DruckFotoArchiv.Linie3D
End Class
