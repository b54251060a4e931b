Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The one place every user change ends: the job's lists follow level, job, hero and gender,
    ''' then every part's warnings, the summary with the leveling list, and the character code.
    ''' </summary>
    Private Sub runCharacterCheck()
        Dim jobChanged As Boolean = hidJob.Value <> lstJob.SelectedItem.Value OrElse hidHero.Value <> lstHero.SelectedItem.Value
        lstCharacter_SelectedIndexChanged(Nothing, Nothing)
        buildJobStuff()
        If jobChanged Then fillAllBuffs()
        checkBuffs()
        checkSuit()
        checkPet()
        generateReport()
        setNiceCode(getCharacterCode())
    End Sub

    Private Function addUpBonuses(ByVal showText As Boolean, ByRef report As String) As Integer()
        Dim bonuses(MAX_ATR) As Integer
        sumEquipment(bonuses)
        sumBuffs(bonuses)
        sumPet(bonuses)
        sumLimited(bonuses)
        Return bonuses
    End Function

    Private Function getCharacter(ByVal bonuses() As Integer) As character
        Return New character()
    End Function

    Private Sub generateReport()
        fillMobList()
    End Sub

End Class
