<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Farbauswahl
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.N_Rot = New System.Windows.Forms.NumericUpDown()
        Me.N_Grün = New System.Windows.Forms.NumericUpDown()
        Me.N_Blau = New System.Windows.Forms.NumericUpDown()
        Me.F_Farbe = New System.Windows.Forms.Label()
        Me.Abbruch = New System.Windows.Forms.Button()
        Me.Übernehmen = New System.Windows.Forms.Button()
        CType(Me.N_Rot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Grün, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Blau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Rot"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Grün"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Blau"
        '
        'N_Rot
        '
        Me.N_Rot.Location = New System.Drawing.Point(70, 20)
        Me.N_Rot.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.N_Rot.Name = "N_Rot"
        Me.N_Rot.Size = New System.Drawing.Size(50, 20)
        Me.N_Rot.TabIndex = 0
        '
        'N_Grün
        '
        Me.N_Grün.Location = New System.Drawing.Point(70, 48)
        Me.N_Grün.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.N_Grün.Name = "N_Grün"
        Me.N_Grün.Size = New System.Drawing.Size(50, 20)
        Me.N_Grün.TabIndex = 1
        '
        'N_Blau
        '
        Me.N_Blau.Location = New System.Drawing.Point(70, 76)
        Me.N_Blau.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.N_Blau.Name = "N_Blau"
        Me.N_Blau.Size = New System.Drawing.Size(50, 20)
        Me.N_Blau.TabIndex = 2
        '
        'F_Farbe
        '
        Me.F_Farbe.BackColor = System.Drawing.Color.Black
        Me.F_Farbe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F_Farbe.Location = New System.Drawing.Point(150, 20)
        Me.F_Farbe.Name = "F_Farbe"
        Me.F_Farbe.Size = New System.Drawing.Size(76, 76)
        Me.F_Farbe.TabIndex = 13
        '
        'Abbruch
        '
        Me.Abbruch.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Abbruch.Image = My.Resources.Resources.ButtonCyan
        Me.Abbruch.Location = New System.Drawing.Point(24, 120)
        Me.Abbruch.Margin = New System.Windows.Forms.Padding(2)
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(94, 25)
        Me.Abbruch.TabIndex = 3
        Me.Abbruch.Text = "Abbruch"
        Me.Abbruch.UseVisualStyleBackColor = False
        '
        'Übernehmen
        '
        Me.Übernehmen.BackColor = System.Drawing.SystemColors.Control
        Me.Übernehmen.Image = My.Resources.Resources.ButtonCyan
        Me.Übernehmen.Location = New System.Drawing.Point(132, 120)
        Me.Übernehmen.Margin = New System.Windows.Forms.Padding(2)
        Me.Übernehmen.Name = "Übernehmen"
        Me.Übernehmen.Size = New System.Drawing.Size(94, 25)
        Me.Übernehmen.TabIndex = 4
        Me.Übernehmen.Text = "Übernehmen"
        Me.Übernehmen.UseVisualStyleBackColor = False
        '
        'Farbauswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 165)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.N_Rot)
        Me.Controls.Add(Me.N_Grün)
        Me.Controls.Add(Me.N_Blau)
        Me.Controls.Add(Me.F_Farbe)
        Me.Controls.Add(Me.Abbruch)
        Me.Controls.Add(Me.Übernehmen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Farbauswahl"
        Me.Text = "Farbauswahl"
        CType(Me.N_Rot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Grün, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Blau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents N_Rot As System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Grün As System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Blau As System.Windows.Forms.NumericUpDown
    Friend WithEvents F_Farbe As System.Windows.Forms.Label
    Friend WithEvents Abbruch As System.Windows.Forms.Button
    Friend WithEvents Übernehmen As System.Windows.Forms.Button
End Class
