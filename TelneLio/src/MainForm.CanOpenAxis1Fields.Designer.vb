Partial Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    Friend WithEvents RPDO1AX1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RPDO2AX1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CanAX1SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents CanAX1SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents CanAX1TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RPDO1AX1ApplyButton As System.Windows.Forms.Button
    Friend WithEvents RPDO1AX1RemoveButton As System.Windows.Forms.Button
    Friend WithEvents CanAX1TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX1RPDO1CobID As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1RPDO1TType As System.Windows.Forms.NumericUpDown
    Friend WithEvents CanAX1SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents TPDO1AX1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TPDO2AX1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CanAX1SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents CanAX1TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RPDO2AX1ApplyButton As System.Windows.Forms.Button
    Friend WithEvents RPDO2AX1RemoveButton As System.Windows.Forms.Button
    Friend WithEvents CanAX1SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents CanAX1TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX1RPDO2CobID As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1RPDO2TType As System.Windows.Forms.NumericUpDown
    Friend WithEvents CanAX1SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX1TPDO1TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX1TPDO1CobID As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO1TType As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO1ITime As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO1ETimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents CanAX1SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX1TPDO1TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TPDO1AX1ApplyButton As System.Windows.Forms.Button
    Friend WithEvents TPDO1AX1RemoveButton As System.Windows.Forms.Button
    Friend WithEvents CanAX1SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX1TPDO2TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX1TPDO2CobID As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO2TType As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO2ITime As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX1TPDO2ETimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents CanAX1SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX1TPDO2TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TPDO2AX1ApplyButton As System.Windows.Forms.Button
    Friend WithEvents TPDO2AX1RemoveButton As System.Windows.Forms.Button

    'Axis 2
    Friend WithEvents CanAX2SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX2InfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InfoAX2TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX2TabControl As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents CanAX2SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CanAX2SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX2RPDO1TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX2RPDO1CobID As System.Windows.Forms.NumericUpDown
    Friend WithEvents AX2RPDO1TType As System.Windows.Forms.NumericUpDown
    Friend WithEvents CanAX2SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX2RPDO1TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RPDO1AX2ApplyButton As System.Windows.Forms.Button
    Friend WithEvents RPDO1AX2RemoveButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CanAX2SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents AX2RPDO2TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AX2RPDO2CobID As System.Windows.Forms.NumericUpDown
End Class
