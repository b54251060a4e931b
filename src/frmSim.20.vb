Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub runCharacterCheck()
    End Sub

    Private Function addUpBonuses(ByVal showText As Boolean, ByRef report As String) As Integer()
        Dim bonuses(MAX_ATR) As Integer
        Return bonuses
    End Function

    Private Function getCharacter(ByVal bonuses() As Integer) As character
        Return New character()
    End Function

    Private Sub generateReport()
    End Sub

End Class
