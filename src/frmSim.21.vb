Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub calcMob(ByRef mob As monster, ByVal chr As character, ByVal bonuses() As Integer)
    End Sub

    ''' <summary>
    ''' Fills lstMobs from fillMonsterArray, sorted by compareMonster in the mode lstSort gives.
    ''' </summary>
    Private Sub fillMobList()
    End Sub

End Class
