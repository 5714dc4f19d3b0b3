''' <summary>
''' Input/output page of the Duet without STO (DuetInputOutput). AI_Offset.TabIndex is the register
''' the analog-offset window (An_Offset) writes.
''' </summary>
Public Class Input_OutputDuet

End Class
