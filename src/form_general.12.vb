Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Sub CheckExpire()
    End Sub

End Class
