''' <summary>
''' Declares the class with an empty body that adds no fields, methods or event handlers.
''' </summary>
Public Class IPSel

End Class
