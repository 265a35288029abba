''' <summary>
''' Declares no members here; tests open it from Form1's Button2.
''' </summary>
Public Class acerca

End Class
