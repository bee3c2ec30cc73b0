''' <summary>
''' Help window that webヘルプ (Button6) shows.
''' </summary>
Public Class Form2

End Class
