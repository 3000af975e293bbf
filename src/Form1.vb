''' <summary>
''' Controls, WithEvents fields and Dispose are declared in the designer partial.
''' </summary>
Public Class Form1

End Class
