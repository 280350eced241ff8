Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
    End Sub

End Class
