Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Function getEquipItem(ByVal id As Integer) As equipItem
        Return New equipItem()
    End Function

    Private Function getWeapMul(ByVal refine As Integer, ByVal rare As Integer) As Single
        Return 1
    End Function

    Private Sub buildOffHandItems()
    End Sub

    Private Sub clearPriOptions()
    End Sub

    Private Sub clearSuitOptions()
    End Sub

    Private Sub clearHelmOptions()
    End Sub

    Private Sub clearGauntOptions()
    End Sub

    Private Sub clearBootOptions()
    End Sub

    Private Sub checkSuit()
    End Sub

    ''' <summary>
    ''' Adds what the equipment gives to bonuses (by attribute id): item attributes, statting,
    ''' awakenings, blessings, sockets, cards, rings, earrings, necklace and set effects.
    ''' </summary>
    Private Sub sumEquipment(ByRef bonuses() As Integer)
    End Sub

End Class
