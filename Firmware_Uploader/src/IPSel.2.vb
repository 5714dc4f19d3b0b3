''' <summary>
''' Declares IPSel with an empty body, adding no members or behaviour.
''' </summary>
Public Class IPSel

End Class
