<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExIf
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
        Me.picOrientation = New System.Windows.Forms.PictureBox()
        Me.picOriginal = New System.Windows.Forms.PictureBox()
        Me.lblOrientation = New System.Windows.Forms.Label()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.txtFile = New System.Windows.Forms.TextBox()
        CType(Me.picOrientation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOrientation
        '
        Me.picOrientation.Location = New System.Drawing.Point(235, 35)
        Me.picOrientation.Name = "picOrientation"
        Me.picOrientation.Size = New System.Drawing.Size(90, 90)
        Me.picOrientation.TabIndex = 0
        Me.picOrientation.TabStop = False
        '
        'picOriginal
        '
        Me.picOriginal.Location = New System.Drawing.Point(74, 35)
        Me.picOriginal.Name = "picOriginal"
        Me.picOriginal.Size = New System.Drawing.Size(90, 90)
        Me.picOriginal.TabIndex = 1
        Me.picOriginal.TabStop = False
        '
        'lblOrientation
        '
        Me.lblOrientation.AutoSize = True
        Me.lblOrientation.Location = New System.Drawing.Point(232, 151)
        Me.lblOrientation.Name = "lblOrientation"
        Me.lblOrientation.Size = New System.Drawing.Size(39, 13)
        Me.lblOrientation.TabIndex = 2
        Me.lblOrientation.Text = "Label1"
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(133, 211)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(119, 28)
        Me.btnOpen.TabIndex = 3
        Me.btnOpen.Text = "Button1"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(62, 148)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(113, 20)
        Me.txtFile.TabIndex = 4
        Me.txtFile.Text = "F"
        '
        'ExIf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 261)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.lblOrientation)
        Me.Controls.Add(Me.picOriginal)
        Me.Controls.Add(Me.picOrientation)
        Me.Name = "ExIf"
        Me.Text = "Form1"
        CType(Me.picOrientation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picOrientation As System.Windows.Forms.PictureBox
    Friend WithEvents picOriginal As System.Windows.Forms.PictureBox
    Friend WithEvents lblOrientation As System.Windows.Forms.Label
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
End Class
