Imports System.Reflection

Module Hilfen
    ' The program's default form instances, as Rahmen reaches them.
    ReadOnly Property Formulare As DruckFotoArchiv.My.MyProject.MyForms
        Get
            Return DruckFotoArchiv.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs antwort once, the next time dialog is shown.</summary>
    Sub BeimZeigen(ByVal dialog As Form, ByVal antwort As Action)
        Dim h As EventHandler = Nothing
        h = Sub(s, e)
                RemoveHandler dialog.Shown, h
                dialog.BeginInvoke(antwort)
            End Sub
        AddHandler dialog.Shown, h
    End Sub

    ''' <summary>A mouse click on a control that has no PerformClick, such as a Label.</summary>
    Sub Klicke(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub
End Module
