''' <summary>
''' Declares the News class, which adds no members or behavior here.
''' </summary>
Public Class News

End Class
