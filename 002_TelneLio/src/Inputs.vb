''' <summary>
''' Inputs page (generic, axis 1 or axis 2), opened from the trees as GenericIn, Axis1In and Axis2In.
''' </summary>
Public Class Inputs

End Class
