''' <summary>
''' Public class with no members, so it holds no values or behavior.
''' </summary>
Public Class Constantes
End Class
