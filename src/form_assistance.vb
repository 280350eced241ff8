Public Class form_assistance
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
End Class
