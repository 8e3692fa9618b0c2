<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rahmen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.M_Einstellungen = New System.Windows.Forms.ToolStripMenuItem()
        Me.M_Bildausrichtung = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Einstellungen, Me.M_Bildausrichtung})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'M_Einstellungen
        '
        Me.M_Einstellungen.Name = "M_Einstellungen"
        Me.M_Einstellungen.Size = New System.Drawing.Size(91, 20)
        Me.M_Einstellungen.Text = "Einstellungen"
        '
        'M_Bildausrichtung
        '
        Me.M_Bildausrichtung.Name = "M_Bildausrichtung"
        Me.M_Bildausrichtung.Size = New System.Drawing.Size(104, 20)
        Me.M_Bildausrichtung.Text = "Bildausrichtung"
        '
        'Rahmen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Rahmen"
        Me.Text = "DruckFotoArchiv"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents M_Einstellungen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Bildausrichtung As System.Windows.Forms.ToolStripMenuItem
End Class
