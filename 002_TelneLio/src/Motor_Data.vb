''' <summary>
''' Motor data page of one axis (Axis1Data, Axis2Data). The motor fields are editable only in
''' advanced mode (AdvancedParam_Unlock); PosFeedbackPhase is filled by the phasing window.
''' </summary>
Public Class Motor_Data

End Class
