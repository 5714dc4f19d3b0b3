Partial Class Control_Loops
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    Friend WithEvents MetroTabPage3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTabPage2 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents CurrentLoopTabPage As MetroFramework.Controls.MetroTabPage
    Friend WithEvents CurrentLoopSplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CurrentLoopSplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents LoopsMetroTabControl As MetroFramework.Controls.MetroTabControl
    Friend WithEvents VelocityLoopSplitContainer1 As SplitContainer
    Friend WithEvents PosLoopSplitContainer1 As SplitContainer
    Friend WithEvents TuningParamGroupBox1 As GroupBox
    Friend WithEvents CurrentLoop_Stop As MetroFramework.Controls.MetroButton
    Friend WithEvents CurrentLoop_Start As MetroFramework.Controls.MetroButton
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents ControlLoopsToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents CurrentLoopTableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PositionLoop_Stop As MetroFramework.Controls.MetroButton
    Friend WithEvents PositionLoop_Start As MetroFramework.Controls.MetroButton
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents TuningParamGroupBox2 As GroupBox
    Friend WithEvents VelocityLoopTableLayoutPanel As TableLayoutPanel
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents VelocityLoop_Stop As MetroFramework.Controls.MetroButton
    Friend WithEvents VelocityLoop_Start As MetroFramework.Controls.MetroButton
    Friend WithEvents TuningParamGroupBox3 As GroupBox
    Friend WithEvents PositionLoopTableLayoutPanel As TableLayoutPanel
    Friend WithEvents VelocityLoopTableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents PositionLoopTableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents CurrentLoopTableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents PosLoopSplitContainer3 As SplitContainer
    Friend WithEvents PosLoopPictureBox As PictureBox
    Friend WithEvents PosLoopHelpButton As MetroFramework.Controls.MetroButton
    Friend WithEvents PositionLoopTableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents VelocityLoopSplitContainer2 As SplitContainer
    Friend WithEvents VelLoopPictureBox As PictureBox
    Friend WithEvents VelocityLoopTableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents VelLoopHelpButton As MetroFramework.Controls.MetroButton
    Friend WithEvents CurrentLoopSplitContainer3 As SplitContainer
    Friend WithEvents CurrLoopPictureBox As PictureBox
    Friend WithEvents CurrentLoopTableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents CurrLoopHelpButton As MetroFramework.Controls.MetroButton
    Friend WithEvents CurrentLoop_Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentLoop_Ki As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentLoop_DutyCycle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentLoop_Delay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentLoop_CurrentFilter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CurrentLoop_Kp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Ki As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Distance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Speed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Acceleration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Deceleration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_LoadInertia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Resolution As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_Kp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelocityLoop_VelocityFilter As DevExpress.XtraEditors.TextEdit
#End Region

End Class
