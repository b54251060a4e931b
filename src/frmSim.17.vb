Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

End Class
