''' <summary>
''' Declares the public class UC_Print; this declaration adds no members or behavior.
''' </summary>
Public Class UC_Print

End Class
