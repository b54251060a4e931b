Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Function isBadBuff(ByRef lstBuff As ComboBox, ByRef lstBuffLv As ComboBox, ByRef lblBuff As Label) As Boolean
        Return False
    End Function

    Private Sub checkPet()
    End Sub

End Class
