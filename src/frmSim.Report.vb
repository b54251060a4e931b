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
        lstSkill_SelectedIndexChanged(Nothing, Nothing)
        checkBuffs()
        checkSuit()
        checkPet()
        generateReport()
        setNiceCode(getCharacterCode())
    End Sub

    ''' <summary>
    ''' Totals by attribute id 1..MAX_ATR of everything chosen: equipment, buffs, pet, the Limited
    ''' tab and the Manual Bonus rows. A row that does not hold a whole number adds nothing. With
    ''' showText, report gets one line per total that is not 0 (the "Show Grand Totals" section).
    ''' </summary>
    Private Function addUpBonuses(ByVal showText As Boolean, ByRef report As String) As Integer()
        Dim bonuses(MAX_ATR) As Integer
        Dim manual As Integer
        sumEquipment(bonuses)
        sumBuffs(bonuses)
        sumPet(bonuses)
        sumLimited(bonuses)
        For a As Integer = 1 To MAX_ATR
            If Integer.TryParse(bonusText(a).Text, manual) Then bonuses(a) += manual
        Next
        If showText Then
            For a As Integer = 1 To MAX_ATR
                If bonuses(a) <> 0 Then report &= getAttributeText(a, bonuses(a)) & vbNewLine
            Next
        End If
        Return bonuses
    End Function

    ''' <summary>
    ''' The character from level, job, stats and the totals, by the game's formulas. atk is the top
    ''' of the attack range and avgAtk its middle; aspd, crit, mblk and rblk are percents. Casts
    ''' truncate toward 0 (Fix) as the game's do.
    ''' </summary>
    Private Function getCharacter(ByVal bonuses() As Integer) As character
        ' The game's job factors by job value 0..12 (Vagrant, Mercenary, Magician, Assist, Acrobat,
        ' Blade, Knight, Elementor, Psykeeper, Ringmaster, Billposter, Ranger, Jester).
        Dim fHP() As Single = {0.9, 1.5, 1.4, 1.4, 1.4, 1.6, 2.0, 1.5, 1.5, 1.6, 1.8, 1.6, 1.6}
        Dim fMP() As Single = {0.3, 0.5, 1.7, 1.3, 0.5, 0.6, 0.6, 2.0, 2.0, 1.8, 1.0, 0.5, 0.5}
        Dim fFP() As Single = {0.3, 0.7, 0.3, 0.6, 0.5, 0.8, 0.9, 0.4, 0.4, 0.4, 0.7, 0.6, 0.7}
        Dim fDef() As Single = {1.0, 1.35, 1.2, 1.2, 1.4, 1.5, 1.8, 1.3, 1.3, 1.2, 1.7, 1.5, 1.6}
        Dim fBlock() As Single = {0.2, 0.8, 0.2, 0.5, 0.5, 1.5, 1.0, 0.3, 0.3, 0.6, 0.7, 0.3, 0.7}
        Dim fCrit() As Single = {1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 4}
        Dim fSpeed() As Single = {75, 80, 65, 70, 75, 90, 60, 70, 70, 70, 85, 75, 85}
        ' Attack speed added by the speed step (speed / 10).
        Dim speedPlus() As Single = {0.08, 0.16, 0.24, 0.32, 0.4, 0.48, 0.56, 0.64, 0.72, 0.8, 0.88, 0.96, 1.04, 1.12, 1.2, 1.3, 1.38, 1.5}
        Dim c As New character()
        Dim job As Integer = lstJob.SelectedItem.Value

        ' Flat bonuses first, then their percents with All Stats %.
        c.lv = lstLevel.SelectedItem.Value
        c.str = lstSTR.SelectedItem.Value + bonuses(4)
        c.sta = lstSTA.SelectedItem.Value + bonuses(25)
        c.dex = lstDEX.SelectedItem.Value + bonuses(11)
        c.int = lstINT.SelectedItem.Value + bonuses(13)
        c.str += Fix(c.str * (bonuses(56) + bonuses(10)) / 100)
        c.sta += Fix(c.sta * (bonuses(24) + bonuses(10)) / 100)
        c.dex += Fix(c.dex * (bonuses(7) + bonuses(10)) / 100)
        c.int += Fix(c.int * (bonuses(9) + bonuses(10)) / 100)

        ' A new vagrant (level 1, all stats 15) has 230 HP, 63 MP and 32 FP. Flat bonuses, then
        ' percents (ids 15 HP%, 20 MP%).
        c.hp = Fix((Fix(fHP(job) * c.lv / 2 * (c.lv + 1) / 4 * (1 + c.sta / 50) + c.sta * 10 + 80) + bonuses(1)) * (1 + bonuses(15) / 100))
        c.mp = Fix((Fix((c.lv * 2 + c.int * 8) * fMP(job) + 22 + c.int * fMP(job)) + bonuses(60)) * (1 + bonuses(20) / 100))
        c.fp = Fix((c.lv * 2 + c.sta * 6) * fFP(job) + c.sta * fFP(job)) + bonuses(61)

        ' The weapon's range with what the stats add for its kind, both raised by the refine
        ' multiplier, then the refine's own plus. The bare hand is an item of range 1 ~ 2 (the
        ' class defaults) that counts as a staff.
        Dim weapon As New equipItem()
        If lstPriName.SelectedIndex > 0 Then weapon = getEquipItem(lstPriName.SelectedItem.Value)
        Dim refine As Integer = lstPriRefine.SelectedItem.Value
        Dim plus As Integer
        Select Case weapon.type
            Case 1, 3 'sword, big sword
                plus = Fix((c.str - 12) * 4.5 + c.lv * 1.1) + bonuses(5) + bonuses(50 + weapon.hands)
            Case 2, 4 'axe, big axe
                plus = Fix((c.str - 12) * 5.5 + c.lv * 1.2) + bonuses(6) + bonuses(50 + weapon.hands)
            Case 6 'wand
                plus = Fix((c.int - 10) * 6.0 + c.lv * 1.2)
            Case 7 'stick
                plus = Fix((c.str - 10) * 3.0 + c.lv * 1.3)
            Case 8 'knuckle
                plus = Fix((c.str - 10) * 5.0 + c.lv * 1.2) + bonuses(40) + bonuses(55)
            Case 9 'bow
                plus = Fix(((c.dex - 14) * 4.0 + c.lv * 1.3 + c.str * 0.2) * 0.7) + bonuses(19) + bonuses(54)
            Case 10 'yo-yo
                plus = Fix((c.str - 12) * 4.2 + c.lv * 1.1) + bonuses(18) + bonuses(53)
            Case Else 'staff, bare hand
                plus = Fix((c.str - 10) * 0.8 + c.lv * 1.1)
        End Select
        Dim lower As Integer = Fix((weapon.lower + plus) * getWeapMul(refine, weapon.rare)) + Fix(refine ^ 1.5)
        Dim upper As Integer = Fix((weapon.upper + plus) * getWeapMul(refine, weapon.rare)) + Fix(refine ^ 1.5)
        ' Attack% (16) raises the range, flat attack (28) adds after it.
        c.atk = Fix(upper * (1 + bonuses(16) / 100)) + bonuses(28)
        c.avgAtk = Fix(((lower + upper) \ 2) * (1 + bonuses(16) / 100)) + bonuses(28)

        ' Speed from the job, DEX and level; the item table holds no weapon speed, so every hand
        ' counts the bare hand's 0.07. Shown as half the speed in percent; id 12 is stored x20.
        Dim speed As Integer = Fix(fSpeed(job) + 0.07 * (4 * c.dex + c.lv / 8) - 3)
        If speed > 187 Then speed = 187
        Dim aspd As Single = 50 / (200 - speed) / 2 + speedPlus(Math.Min(17, Math.Max(0, speed \ 10))) + bonuses(12) / 1000
        c.aspd = Fix(Math.Min(2, Math.Max(0.1, aspd)) * 100) \ 2

        c.crit = Fix((c.dex \ 10) * fCrit(job)) + bonuses(8)

        ' A quarter of the armor's middle defense (range by 1 + refine / 50 and refine ^ 1.5) adds
        ' to what level, STA and job give.
        Dim armor As Integer = getArmorDefense(lstSuitName, lstSuitRefine) + getArmorDefense(lstHelmName, lstHelmRefine) + getArmorDefense(lstGauntName, lstGauntRefine) + getArmorDefense(lstBootName, lstBootRefine) + getArmorDefense(lstSecName, lstSecRefine)
        c.def = Fix(Math.Max(0, Fix((c.lv * 2 + c.sta \ 2) / 2.8 - 4 + (c.sta - 14) * fDef(job)) + armor \ 4 + bonuses(3)) * (1 + bonuses(17) / 100))

        ' Block% (22) counts for both, Melee Block% (68) and Ranged Block% (69) for one.
        c.mblk = Fix(c.dex / 8 * fBlock(job)) + bonuses(22) + bonuses(68)
        c.rblk = Fix(c.dex / 8 * fBlock(job)) + bonuses(22) + bonuses(69)
        Return c
    End Function

    ''' <summary>
    ''' The middle of the defense range of the item chosen in nameList at its refine; 0 for an
    ''' empty slot or a weapon (an off hand).
    ''' </summary>
    Private Function getArmorDefense(ByVal nameList As ComboBox, ByVal refineList As ComboBox) As Integer
        If nameList.SelectedIndex <= 0 Then Return 0
        Dim item As equipItem = getEquipItem(nameList.SelectedItem.Value)
        Dim refine As Integer = refineList.SelectedItem.Value
        If item.type >= 1 AndAlso item.type <= 10 Then Return 0
        Dim lower As Integer = Fix(item.lower * (1 + refine / 50) + Fix(refine ^ 1.5))
        Dim upper As Integer = Fix(item.upper * (1 + refine / 50) + Fix(refine ^ 1.5))
        Return lower + (upper - lower) \ 2
    End Function

    ''' <summary>
    ''' Writes the summary into txtOut: the character's figures, then the sections that "Show
    ''' Items", "Show Timed Effects" and "Show Grand Totals" add, then fills the leveling list.
    ''' </summary>
    Private Sub generateReport()
        Dim totals As String = ""
        Dim bonuses() As Integer = addUpBonuses(chkAllBonuses.Checked, totals)
        Dim chr As character = getCharacter(bonuses)
        Dim s As String = "Level " & chr.lv & " " & lstJob.Text
        If lstHero.SelectedIndex > 0 Then s &= " (" & lstHero.Text & ")"
        s &= vbNewLine & "STR " & chr.str & "  STA " & chr.sta & "  DEX " & chr.dex & "  INT " & chr.int & vbNewLine
        s &= "HP " & chr.hp & "  MP " & chr.mp & "  FP " & chr.fp & vbNewLine
        s &= "Attack " & chr.avgAtk & " (max " & chr.atk & ")  Attack Speed " & chr.aspd & "%" & vbNewLine
        s &= "Defense " & chr.def & "  Critical " & chr.crit & "%" & vbNewLine
        s &= "Block " & chr.mblk & "% melee, " & chr.rblk & "% ranged" & vbNewLine

        If chkAllItems.Checked Then
            s &= vbNewLine & "== Items ==" & vbNewLine
            s &= getItemReport(lstPriName, lstPriRefine, lblPriDesc) & getItemReport(lstSecName, lstSecRefine, lblSecDesc)
            s &= getItemReport(lstSuitName, lstSuitRefine, lblSuitDesc) & getItemReport(lstHelmName, lstHelmRefine, lblHelmDesc)
            s &= getItemReport(lstGauntName, lstGauntRefine, lblGauntDesc) & getItemReport(lstBootName, lstBootRefine, lblBootDesc)
            s &= getItemReport(lstMaskName, Nothing, lblMaskDesc) & getItemReport(lstCloakName, Nothing, lblCloakDesc)
            s &= getItemReport(lstNecklaceName, lstNecklaceRefine, lblNecklaceDesc)
            s &= getItemReport(lstEar1Name, lstEar1Refine, lblEar1Desc) & getItemReport(lstEar2Name, lstEar2Refine, lblEar2Desc)
            s &= getItemReport(lstRing1Name, lstRing1Refine, lblRing1Desc) & getItemReport(lstRing2Name, lstRing2Refine, lblRing2Desc)
            s &= getItemReport(lstPetName, Nothing, lblPetDesc)
        End If

        If chkAllTimed.Checked Then
            s &= vbNewLine & "== Timed Effects ==" & vbNewLine
            For i As Integer = 1 To 14
                If CType(tabBuffPet.Controls("lstBuff" & i), ComboBox).SelectedIndex > 0 Then
                    s &= tabBuffPet.Controls("lstBuff" & i).Text & " Lv " & tabBuffPet.Controls("lstBuffLv" & i).Text & ": " & tabBuffPet.Controls("lblBuff" & i).Text & vbNewLine
                End If
            Next
            For Each box As Control In tabLimited.Controls
                If TypeOf box Is CheckBox AndAlso CType(box, CheckBox).Checked Then
                    s &= box.Text
                    If box Is chkLinkAttack Then s &= " " & txtLinkers.Value & " " & lblLinkers.Text
                    s &= vbNewLine
                End If
            Next
        End If

        If chkAllBonuses.Checked Then s &= vbNewLine & "== Grand Totals ==" & vbNewLine & totals

        txtOut.Text = s
        fillMobList()
    End Sub

    ''' <summary>
    ''' The item chosen in nameList with its refine, then its description label; "" for an empty
    ''' slot.
    ''' </summary>
    Private Function getItemReport(ByVal nameList As ComboBox, ByVal refineList As ComboBox, ByVal desc As Label) As String
        If nameList.SelectedIndex <= 0 Then Return ""
        Dim s As String = nameList.Text
        If refineList IsNot Nothing AndAlso refineList.SelectedIndex > 0 Then s &= " " & refineList.Text
        Return (s & vbNewLine & desc.Text).TrimEnd() & vbNewLine
    End Function

    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllItems.CheckedChanged, chkAllTimed.CheckedChanged, chkAllBonuses.CheckedChanged
        ' The boxes only choose the sections of the summary, which runCharacterCheck rewrites.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub

End Class
