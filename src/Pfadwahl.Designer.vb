<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pfadwahl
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
        Me.T_Pfad = New System.Windows.Forms.TextBox()
        Me.Abbruch = New System.Windows.Forms.Button()
        Me.Übernehmen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Ausgabepfad"
        '
        'T_Pfad
        '
        Me.T_Pfad.Location = New System.Drawing.Point(24, 42)
        Me.T_Pfad.Name = "T_Pfad"
        Me.T_Pfad.Size = New System.Drawing.Size(300, 20)
        Me.T_Pfad.TabIndex = 0
        '
        'Abbruch
        '
        Me.Abbruch.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Abbruch.Image = My.Resources.Resources.ButtonCyan
        Me.Abbruch.Location = New System.Drawing.Point(124, 80)
        Me.Abbruch.Margin = New System.Windows.Forms.Padding(2)
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(94, 25)
        Me.Abbruch.TabIndex = 1
        Me.Abbruch.Text = "Abbruch"
        Me.Abbruch.UseVisualStyleBackColor = False
        '
        'Übernehmen
        '
        Me.Übernehmen.BackColor = System.Drawing.SystemColors.Control
        Me.Übernehmen.Image = My.Resources.Resources.ButtonCyan
        Me.Übernehmen.Location = New System.Drawing.Point(230, 80)
        Me.Übernehmen.Margin = New System.Windows.Forms.Padding(2)
        Me.Übernehmen.Name = "Übernehmen"
        Me.Übernehmen.Size = New System.Drawing.Size(94, 25)
        Me.Übernehmen.TabIndex = 2
        Me.Übernehmen.Text = "Übernehmen"
        Me.Übernehmen.UseVisualStyleBackColor = False
        '
        'Pfadwahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Pfad)
        Me.Controls.Add(Me.Abbruch)
        Me.Controls.Add(Me.Übernehmen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pfadwahl"
        Me.Text = "Pfadwahl"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Pfad As System.Windows.Forms.TextBox
    Friend WithEvents Abbruch As System.Windows.Forms.Button
    Friend WithEvents Übernehmen As System.Windows.Forms.Button
End Class
