Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Function getAttributeText(ByVal type As Integer, ByVal value As Integer) As String
        Return ""
    End Function

    Private Sub buildSkills()
    End Sub

End Class
