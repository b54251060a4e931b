Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub btnLoadCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadCode.Click
    End Sub

    ''' <summary>
    ''' The current character as a character code (version 1 of the layout).
    ''' </summary>
    Private Function getCharacterCode() As String
        Return ""
    End Function

End Class
