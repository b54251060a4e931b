Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Function isBadBuff(ByRef lstBuff As ComboBox, ByRef lstBuffLv As ComboBox, ByRef lblBuff As Label) As Boolean
        Return False
    End Function

    Private Sub checkPet()
    End Sub

    ''' <summary>
    ''' Adds the chosen buffs (getSkill) to bonuses, by attribute id.
    ''' </summary>
    Private Sub sumBuffs(ByRef bonuses() As Integer)
    End Sub

    ''' <summary>
    ''' Adds the pet (its tier levels and awakenings) to bonuses, by attribute id.
    ''' </summary>
    Private Sub sumPet(ByRef bonuses() As Integer)
    End Sub

    ''' <summary>
    ''' Adds the ticked Limited-tab consumables to bonuses, by attribute id.
    ''' </summary>
    Private Sub sumLimited(ByRef bonuses() As Integer)
    End Sub

End Class
