Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rates one monster against the character by the game's rules. Hit rate both ways is the
    ''' game's accuracy rule (the character's parry is DEX / 2, the monster's is its flee), held
    ''' within 20% and 96%. A blocked hit loses 95% of its damage, a critical hit doubles the
    ''' attack, Link Attack adds LINK_MULT per linker and each Scroll of Amplification adds Exp.
    ''' x0.5. The character swings 1 + aspd / 100 times a second and the monster once a second.
    ''' Danger is the damage taken while killing the monster as a percentage of the character's
    ''' HP, so 100 means the monster can kill the character in a fight.
    ''' </summary>
    Private Sub calcMob(ByRef mob As monster, ByVal chr As character, ByVal bonuses() As Integer)
        ' Character against monster; bonuses(14) is the Hit Rate % of items and buffs.
        mob.chrHitRate = (chr.dex * 1.6 / (chr.dex + mob.flee)) * 1.5 * (chr.lv * 1.2 / (chr.lv + mob.level)) * 100 + bonuses(14)
        mob.chrHitRate = Math.Max(20, Math.Min(96, mob.chrHitRate))
        ' Monster against character: what the monster does not hit, the character evades.
        Dim mobHitRate As Single = (mob.hit * 1.6 / (mob.hit + chr.dex / 2)) * 1.5 * (mob.level * 1.2 / (mob.level + chr.lv)) * 100
        mob.chrEvadeRate = 100 - Math.Max(20, Math.Min(96, mobHitRate))

        Dim link As Single = 1
        If chkLinkAttack.Checked Then link += LINK_MULT * txtLinkers.Value
        mob.chrNormalDmg = Math.Max(1, chr.avgAtk - mob.def)
        mob.chrSpecialDmg = mob.chrNormalDmg * link
        mob.chrHighestCrit = Math.Max(1, chr.atk * 2 - mob.def) * link
        Dim critRate As Single = Math.Min(chr.crit, 100) / 100
        Dim avgHit As Single = mob.chrSpecialDmg * (1 - critRate) + Math.Max(1, chr.avgAtk * 2 - mob.def) * link * critRate
        ' The monster blocks its block value in percent of the hits.
        avgHit = avgHit * (1 - 0.95 * Math.Min(mob.block, 96) / 100)
        mob.damagePerSec = (1 + chr.aspd / 100) * mob.chrHitRate / 100 * avgHit
        mob.secPerKill = mob.hp / mob.damagePerSec

        ' The character blocks melee hits with mblk percent, ranged hits with rblk percent.
        Dim blockRate As Single = chr.mblk
        If mob.isRanged Then blockRate = chr.rblk
        blockRate = Math.Min(blockRate, 96) / 100
        mob.cblDmg = Math.Max(1, mob.maxDmg - chr.def)
        mob.blkDmg = mob.cblDmg * 0.05
        mob.avgDmg = (100 - mob.chrEvadeRate) / 100 * (mob.blkDmg * blockRate + mob.cblDmg * (1 - blockRate))

        Dim amp As Single = 1
        If chkAmp1.Checked Then amp += 0.5
        If chkAmp2.Checked Then amp += 0.5
        If chkAmp3.Checked Then amp += 0.5
        mob.expPerKill = mob.exp * amp
        mob.expPerHour = mob.expPerKill * 3600 / (mob.secPerKill + mob.travelTime + mob.spawnTime)
        mob.danger = mob.avgDmg * mob.secPerKill * 100 / chr.hp
    End Sub

    ''' <summary>
    ''' Fills lstMobs from fillMonsterArray, sorted by compareMonster in the mode lstSort gives,
    ''' keeping the chosen monster chosen while it stays in the list.
    ''' </summary>
    Private Sub fillMobList()
        Dim mobs() As monster = fillMonsterArray()
        Dim chosen As String = ""
        Dim chosenIndex As Integer = 0
        If lstMobs.SelectedItem IsNot Nothing Then chosen = lstMobs.SelectedItem.Value

        Array.Sort(mobs, New compareMonster(lstSort.SelectedItem.Value))
        lstMobs.Items.Clear()
        For Each mob As monster In mobs
            If mob.id.ToString = chosen Then chosenIndex = lstMobs.Items.Count
            lstMobs.Items.Add(New ListItem(String.Format("{0,3} {1,5:0}% {2,12:#,0}  {3}", mob.level, mob.danger, mob.expPerHour, mob.name), mob.id.ToString))
        Next
        If lstMobs.Items.Count > 0 Then lstMobs.SelectedIndex = chosenIndex
        lstMobs_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub lstMobDanger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMobDanger.SelectedIndexChanged, lstMobType.SelectedIndexChanged, lstSort.SelectedIndexChanged
        ' The list itself is rebuilt by runCharacterCheck (generateReport calls fillMobList).
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then
            LOCK = True
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    Private Sub chkTicket_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicket.CheckedChanged
        ' Same as the leveling lists; the ticket is part of the character code as well.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then
            LOCK = True
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the ratings of the chosen monster into txtMob. Choosing a monster changes nothing of
    ''' the character, so this handler runs no runCharacterCheck.
    ''' </summary>
    Private Sub lstMobs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMobs.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        txtMob.Text = ""
        If lstMobs.SelectedItem Is Nothing Then Exit Sub

        Dim bonuses() As Integer = addUpBonuses(False, Nothing)
        Dim mob As monster = getMonster(lstMobs.SelectedItem.Value)
        calcMob(mob, getCharacter(bonuses), bonuses)
        txtMob.Text = mob.name & " (Level " & mob.level & ", " & Format(mob.displayedHP, "#,0") & " HP)" & vbCrLf & _
            "Hit rate:          " & Format(mob.chrHitRate, "0") & "%" & vbCrLf & _
            "Evade rate:        " & Format(mob.chrEvadeRate, "0") & "%" & vbCrLf & _
            "Normal hit:        " & Format(mob.chrNormalDmg, "#,0") & vbCrLf & _
            "Link attack hit:   " & Format(mob.chrSpecialDmg, "#,0") & vbCrLf & _
            "Highest critical:  " & Format(mob.chrHighestCrit, "#,0") & vbCrLf & _
            "Damage per second: " & Format(mob.damagePerSec, "#,0") & vbCrLf & _
            "Seconds per kill:  " & Format(mob.secPerKill, "#,0.0") & vbCrLf & _
            "Exp per kill:      " & Format(mob.expPerKill, "#,0") & vbCrLf & _
            "Exp per hour:      " & Format(mob.expPerHour, "#,0") & vbCrLf & _
            "Hit taken:         " & Format(mob.cblDmg, "#,0") & " (blocked " & Format(mob.blkDmg, "#,0") & ", average " & Format(mob.avgDmg, "#,0") & ")" & vbCrLf & _
            "Danger:            " & Format(mob.danger, "#,0") & "%"
    End Sub

    ''' <summary>
    ''' Spreads the stat points (the total rule of lstCharacter_SelectedIndexChanged) over STR,
    ''' STA, DEX and INT for the fewest seconds per kill on the chosen monster, within the danger
    ''' nudDanger allows; while no spread is within it, for the least danger. It moves steps of
    ''' points from one stat to another while that rates better, halving the step when none does.
    ''' </summary>
    Private Sub btnOptimizeStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptimizeStats.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If lstMobs.SelectedItem Is Nothing Then Exit Sub
        LOCK = True

        Dim stats() As ComboBox = {lstSTR, lstSTA, lstDEX, lstINT}
        Dim level As Integer = lstLevel.SelectedItem.Value
        Dim points As Integer = (level - 1) * 2
        If CInt(lstHero.SelectedItem.Value) > 0 Then points += Math.Max(0, level - 60)
        If CInt(lstHero.SelectedItem.Value) = 2 Then points += 12

        ' Start from the current stats with the points left over (or used too many) put right.
        Dim i As Integer = 0
        Do While stats(0).SelectedIndex + stats(1).SelectedIndex + stats(2).SelectedIndex + stats(3).SelectedIndex <> points
            If stats(0).SelectedIndex + stats(1).SelectedIndex + stats(2).SelectedIndex + stats(3).SelectedIndex < points Then
                If stats(i).SelectedIndex < stats(i).Items.Count - 1 Then stats(i).SelectedIndex += 1
            ElseIf stats(i).SelectedIndex > 0 Then
                stats(i).SelectedIndex -= 1
            End If
            i = (i + 1) Mod 4
        Loop

        Dim bonuses() As Integer = addUpBonuses(False, Nothing)
        Dim maxDanger As Single = nudDanger.Value
        Dim best As monster = getMonster(lstMobs.SelectedItem.Value)
        calcMob(best, getCharacter(bonuses), bonuses)
        Dim stp As Integer = Math.Max(1, points \ 4)
        Do While stp > 0
            Dim better As Boolean = False
            For a As Integer = 0 To 3
                For b As Integer = 0 To 3
                    If a <> b AndAlso stats(a).SelectedIndex >= stp AndAlso stats(b).SelectedIndex + stp < stats(b).Items.Count Then
                        stats(a).SelectedIndex -= stp
                        stats(b).SelectedIndex += stp
                        Dim mob As monster = getMonster(best.id)
                        calcMob(mob, getCharacter(bonuses), bonuses)
                        If (best.danger > maxDanger AndAlso mob.danger < best.danger) OrElse _
                           (mob.danger <= maxDanger AndAlso mob.secPerKill < best.secPerKill) Then
                            best = mob
                            better = True
                        Else
                            stats(a).SelectedIndex += stp
                            stats(b).SelectedIndex -= stp
                        End If
                    End If
                Next
            Next
            If Not better Then stp = stp \ 2
        Loop

        runCharacterCheck()
        LOCK = False
    End Sub

End Class
