Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub calcMob(ByRef mob As monster, ByVal chr As character, ByVal bonuses() As Integer)
    End Sub

End Class
