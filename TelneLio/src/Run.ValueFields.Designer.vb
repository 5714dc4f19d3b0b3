Partial Class Run
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PositionTargetNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StopDecelerationNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MaxSpeedNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SpeedSetPointNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DecelerationNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AccelerationNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentSetPointNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents JogNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ModeOfOperationsMetroComboBox As ComboBox
    Friend WithEvents AxisStatusLabel As Label
    Friend WithEvents FaultsStatusLabel As Label
    Friend WithEvents MetroLabel2 As Label
    Friend WithEvents MoOp_Display As Label
    Friend WithEvents ActualPosNumericUpDown As Label
    Friend WithEvents ActualSpeedNumericUpDown As Label
    Friend WithEvents ActualCurrIQNumericUpDown As Label
    Friend WithEvents MotorTempNumericUpDown As Label
    Friend WithEvents HallSignalStatus As Label
    Friend WithEvents NegativeJogTile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PositiveJogTile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EnJogCheckBox As CheckBox
End Class
