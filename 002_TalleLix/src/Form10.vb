''' <summary>
''' Adds no behaviour; the designer half shows resource text in a RichTextBox.
''' </summary>
Public Class Form10

End Class
