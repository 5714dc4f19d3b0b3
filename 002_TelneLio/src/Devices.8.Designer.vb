Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

End Class
