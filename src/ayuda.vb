''' <summary>
''' Declares no members here; tests expect its window, titled "Ayuda".
''' </summary>
Public Class ayuda

End Class
