''' <summary>
''' Declares an empty class whose default instance is shown by hauptseite's Button9 handler.
''' </summary>
Public Class Hilfe

End Class
