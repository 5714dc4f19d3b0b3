Imports System.Timers
Imports System.Drawing.Printing
Imports EasyModbus
Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

End Class
