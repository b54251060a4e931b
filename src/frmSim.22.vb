Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub btnLoadCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadCode.Click
    End Sub

End Class
