''' <summary>
''' Declares a public class whose body here holds no members or behavior.
''' </summary>
Public Class frmGraphics

End Class
