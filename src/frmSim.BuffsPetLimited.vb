Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ' Attribute ids this part gives a meaning to (free ids of the table, for what the consumables,
    ' the pets and the awakenings need):
    '   15 HP%                       16 Attack%                   17 Defense%
    '   20 MP%                       26 Critical Damage%          27 Decrease Casting Time%
    '   29 Evade%                    33 Magic Attack              34 Overall Damage%
    '   59 Decrease FP/MP Consumption%                            60 MP       61 FP
    ' Amplification scrolls, Link Attack (LINK_MULT, txtLinkers), the party skill scroll and the
    ' ticket act on the leveling figures, not on the totals, so they add nothing here.

#Region "Buffs"
    ''' <summary>
    ''' One buff row: its level list follows the chosen buff (levels 1 up to the last one getSkill
    ''' holds, the top level chosen when the list is rebuilt; an empty row gets one blank entry),
    ''' and its label gets the effect text. True when the job and hero can't use the chosen buff.
    ''' </summary>
    Private Function isBadBuff(ByRef lstBuff As ComboBox, ByRef lstBuffLv As ComboBox, ByRef lblBuff As Label) As Boolean
        Dim id As Integer = CInt(lstBuff.SelectedItem.Value)
        Dim levels As Integer = 0
        If id <> 0 Then
            Do While getSkill(Math.Abs(id), levels + 1) IsNot Nothing
                levels += 1
            Loop
        End If

        ' Two buffs with as many levels share one list, so the chosen level stays.
        If lstBuffLv.Items.Count <> Math.Max(levels, 1) OrElse CInt(lstBuffLv.Items(0).Value) <> Math.Min(levels, 1) Then
            lstBuffLv.Items.Clear()
            If levels = 0 Then lstBuffLv.Items.Add(New ListItem("", "0"))
            For lv As Integer = 1 To levels
                lstBuffLv.Items.Add(New ListItem(lv.ToString, lv.ToString))
            Next
            lstBuffLv.SelectedIndex = lstBuffLv.Items.Count - 1
        End If

        setBuffDesc(id, lstBuffLv.SelectedItem.Value, lblBuff)

        If id = 0 Then Return False
        ' The buff can be used when fillBuff offers it to the current job and hero.
        Using offered As New ComboBox
            fillBuff(offered)
            For Each item As ListItem In offered.Items
                If CInt(item.Value) = id Then Return False
            Next
        End Using
        Return True
    End Function

    Private Function buffRows() As ComboBox()
        Return New ComboBox() {lstBuff1, lstBuff2, lstBuff3, lstBuff4, lstBuff5, lstBuff6, lstBuff7, lstBuff8, lstBuff9, lstBuff10, lstBuff11, lstBuff12, lstBuff13, lstBuff14}
    End Function
    Private Function buffLevels() As ComboBox()
        Return New ComboBox() {lstBuffLv1, lstBuffLv2, lstBuffLv3, lstBuffLv4, lstBuffLv5, lstBuffLv6, lstBuffLv7, lstBuffLv8, lstBuffLv9, lstBuffLv10, lstBuffLv11, lstBuffLv12, lstBuffLv13, lstBuffLv14}
    End Function

    ''' <summary>
    ''' Puts each buff (a value of fillBuff's list) into the first empty row, unless a row holds it
    ''' already (starred or not), and raises that row to the buff's top level. Buffs beyond the
    ''' 14th row are left out.
    ''' </summary>
    Private Sub addBuffs(ByVal ids() As Integer)
        Dim rows() As ComboBox = buffRows()
        Dim levels() As ComboBox = buffLevels()
        Dim used(13) As Boolean
        For Each id As Integer In ids
            Dim row As Integer = -1
            For r As Integer = 0 To 13
                If Math.Abs(CInt(rows(r).SelectedItem.Value)) = Math.Abs(id) Then row = r : Exit For
            Next
            If row < 0 Then
                For r As Integer = 0 To 13
                    If CInt(rows(r).SelectedItem.Value) = 0 Then row = r : Exit For
                Next
                If row < 0 Then Exit For
                For i As Integer = 0 To rows(row).Items.Count - 1
                    If CInt(rows(row).Items(i).Value) = id Then rows(row).SelectedIndex = i
                Next
            End If
            used(row) = True
        Next

        ' Rebuilds the level lists of the changed rows before their top level is chosen.
        checkBuffs()
        For r As Integer = 0 To 13
            If used(r) Then levels(r).SelectedIndex = levels(r).Items.Count - 1
        Next
    End Sub

    Private Sub cmdBuffPang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuffPang.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        ' Buff Pang casts the assist's party buffs.
        cmdBuffAss_Click(Nothing, Nothing)

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub cmdBuffAss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuffAss.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        ' The assist's party buffs; an assist's own buffs (in its own rows) are kept.
        addBuffs(New Integer() {-14, -22, -19, -25, -23, -17, -16, -20, -24})

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub cmdBuffRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuffRM.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        addBuffs(New Integer() {-27, -28, -29, -31})

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub btnClearBuffs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBuffs.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        fillAllBuffs()
        checkBuffs()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' Raises every chosen buff to its top level.
    ''' </summary>
    Private Sub btnOptimizeBuffs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptimizeBuffs.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        For Each lstBuffLv As ComboBox In buffLevels()
            lstBuffLv.SelectedIndex = lstBuffLv.Items.Count - 1
        Next
        checkBuffs()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    ''' <summary>
    ''' Adds the chosen buffs (getSkill) to bonuses, by attribute id.
    ''' </summary>
    Private Sub sumBuffs(ByRef bonuses() As Integer)
        Dim rows() As ComboBox = buffRows()
        Dim levels() As ComboBox = buffLevels()
        For r As Integer = 0 To 13
            Dim spell As skill = getSkill(Math.Abs(CInt(rows(r).SelectedItem.Value)), CInt(levels(r).SelectedItem.Value))
            If spell IsNot Nothing Then
                If spell.effectType1 > 0 Then bonuses(spell.effectType1) += spell.effectVal1
                If spell.effectType2 > 0 Then bonuses(spell.effectType2) += spell.effectVal2
            End If
        Next
    End Sub
#End Region

#Region "Pet"
    ''' <summary>
    ''' The attribute each pet of lstPetName raises: 1 Lion STR, 2 Rabbit DEX, 3 Fox INT, 4 Tiger
    ''' STA, 5 Dragon Attack, 6 Griffin HP, 7 Unicorn Defense.
    ''' </summary>
    Private Function petAttribute(ByVal pet As Integer) As Integer
        Select Case pet
            Case 1
                Return 4
            Case 2
                Return 11
            Case 3
                Return 13
            Case 4
                Return 25
            Case 5
                Return 28
            Case 6
                Return 1
            Case 7
                Return 3
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' The pet's bonus: the sum of its rank levels D to S (1 to 25).
    ''' </summary>
    Private Function petValue() As Integer
        Return CInt(lstPetD.SelectedItem.Value) + CInt(lstPetC.SelectedItem.Value) + CInt(lstPetB.SelectedItem.Value) + CInt(lstPetA.SelectedItem.Value) + CInt(lstPetS.SelectedItem.Value)
    End Function

    ''' <summary>
    ''' The attribute id of an awakening or blessing code (setAwakeValues, setBlessValues): 1 STR,
    ''' 2 STA, 3 DEX, 4 INT, 5 HP, 6 MP, 7 FP, 8 Attack, 9 Defense, 10 Critical Rate%, 11 Attack
    ''' Speed (stored x20, as id 12), 12 Hit Rate%, 13 Casting Speed (as 27), 14 Critical Damage%.
    ''' </summary>
    Private Function awakeAttribute(ByVal code As Integer) As Integer
        Dim ids() As Integer = {0, 4, 25, 11, 13, 1, 60, 61, 28, 3, 8, 12, 14, 27, 26}
        Return ids(code)
    End Function

    ''' <summary>
    ''' lblPetDesc: the pet's bonus and its awakenings, one a line; the time and feed to its next
    ''' level follow the ranks.
    ''' </summary>
    Private Sub checkPet()
        lblPetDesc.Text = ""
        Dim pet As Integer = CInt(lstPetName.SelectedItem.Value)
        If pet > 0 Then lblPetDesc.Text = getAttributeText(petAttribute(pet), petValue())
        For Each awake As ComboBox() In New ComboBox()() {New ComboBox() {lstPetAwakenType1, lstPetAwakenVal1}, New ComboBox() {lstPetAwakenType2, lstPetAwakenVal2}, New ComboBox() {lstPetAwakenType3, lstPetAwakenVal3}}
            If CInt(awake(0).SelectedItem.Value) > 0 Then lblPetDesc.Text &= vbCrLf & getAttributeText(awakeAttribute(awake(0).SelectedItem.Value), awake(1).SelectedItem.Value)
        Next
        checkPetTime()
    End Sub

    Private Sub lstPetAwakenType1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetAwakenType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        setAwakeValues(lstPetAwakenType1, lstPetAwakenVal1)
        checkPet()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub lstPetAwakenType2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetAwakenType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        setAwakeValues(lstPetAwakenType2, lstPetAwakenVal2)
        checkPet()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub lstPetAwakenType3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetAwakenType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        setAwakeValues(lstPetAwakenType3, lstPetAwakenVal3)
        checkPet()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    Private Sub lstPetAwakenVal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetAwakenVal1.SelectedIndexChanged, lstPetAwakenVal2.SelectedIndexChanged, lstPetAwakenVal3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        checkPet()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' As their type lists (lstCSPetAwakenType1-3) do.
    ''' </summary>
    Private Sub lstCSPetAwakenVal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCSPetAwakenVal1.SelectedIndexChanged, lstCSPetAwakenVal2.SelectedIndexChanged, lstCSPetAwakenVal3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        checkSuit()

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    ''' <summary>
    ''' Adds the pet (its rank levels and awakenings) and the loot pet's options to bonuses, by
    ''' attribute id.
    ''' </summary>
    Private Sub sumPet(ByRef bonuses() As Integer)
        Dim pet As Integer = CInt(lstPetName.SelectedItem.Value)
        If pet > 0 Then bonuses(petAttribute(pet)) += petValue()
        For Each awake As ComboBox() In New ComboBox()() {New ComboBox() {lstPetAwakenType1, lstPetAwakenVal1}, New ComboBox() {lstPetAwakenType2, lstPetAwakenVal2}, New ComboBox() {lstPetAwakenType3, lstPetAwakenVal3}, _
                New ComboBox() {lstCSPetAwakenType1, lstCSPetAwakenVal1}, New ComboBox() {lstCSPetAwakenType2, lstCSPetAwakenVal2}, New ComboBox() {lstCSPetAwakenType3, lstCSPetAwakenVal3}}
            If CInt(awake(0).SelectedItem.Value) > 0 Then bonuses(awakeAttribute(awake(0).SelectedItem.Value)) += CInt(awake(1).SelectedItem.Value)
        Next
    End Sub
#End Region

#Region "Limited"
    ''' <summary>
    ''' The Limited tab's boxes that exclude none: each change only counts again.
    ''' </summary>
    Private Sub chkLimited_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedASpd.CheckedChanged, chkMedCritDmg.CheckedChanged, chkMedCritRate.CheckedChanged, chkMedEvade.CheckedChanged, chkMedHitRate.CheckedChanged, chkMedMAtk.CheckedChanged, chkMedMP.CheckedChanged, chkMedMotion.CheckedChanged, chkMedResist.CheckedChanged, _
            chkRedCC.CheckedChanged, chkPurpleCC.CheckedChanged, chkGreenCC.CheckedChanged, chkBlueCC.CheckedChanged, chkYellowCC.CheckedChanged, chkOrangeCC.CheckedChanged, chkPinkCC.CheckedChanged, chkSkyBlueCC.CheckedChanged, chkWhiteCC.CheckedChanged, chkGrayCC.CheckedChanged, _
            chkYellowBalloon.CheckedChanged, chkPinkBalloon.CheckedChanged, chkBlueBalloon.CheckedChanged, chkBeauFL.CheckedChanged, chkBeauSM.CheckedChanged, chkBeauDK.CheckedChanged, chkAmp1.CheckedChanged, chkAmp2.CheckedChanged, chkAmp3.CheckedChanged, _
            chkFLY.CheckedChanged, chkFOR.CheckedChanged, chkFUN.CheckedChanged, chkFlash.CheckedChanged, chkSugar.CheckedChanged, chkLord.CheckedChanged, chkPumpkin.CheckedChanged, chkUpcut.CheckedChanged, chkVelocity.CheckedChanged, chkLinkAttack.CheckedChanged, chkExpand.CheckedChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    ''' <summary>
    ''' Adds the ticked Limited-tab consumables to bonuses, by attribute id, as their captions tell.
    ''' </summary>
    Private Sub sumLimited(ByRef bonuses() As Integer)
        If chkMedSTR.Checked Then bonuses(4) += 3
        If chkSMedSTR.Checked Then bonuses(4) += 7
        If chkMedSTA.Checked Then bonuses(25) += 3
        If chkSMedSTA.Checked Then bonuses(25) += 7
        If chkMedDEX.Checked Then bonuses(11) += 3
        If chkSMedDEX.Checked Then bonuses(11) += 7
        If chkMedINT.Checked Then bonuses(13) += 3
        If chkSMedINT.Checked Then bonuses(13) += 7
        If chkMedDef.Checked Then bonuses(3) += 30
        If chkSMedDef.Checked Then bonuses(3) += 70
        If chkMedASpd.Checked Then bonuses(12) += 100
        If chkMedCritDmg.Checked Then bonuses(26) += 30
        If chkMedCritRate.Checked Then bonuses(8) += 5
        If chkMedEvade.Checked Then bonuses(29) += 5
        If chkMedHitRate.Checked Then bonuses(14) += 5
        If chkMedMAtk.Checked Then bonuses(33) += 20
        If chkMedMP.Checked Then bonuses(20) += 10
        If chkMedMotion.Checked Then bonuses(27) += 5
        If chkMedResist.Checked Then bonuses(23) += 50
        If chkHamstern.Checked Then bonuses(1) += 300
        If chkEel.Checked Then bonuses(15) += 50

        If chkRedCC.Checked Then bonuses(4) += 3
        If chkPurpleCC.Checked Then bonuses(25) += 3
        If chkGreenCC.Checked Then bonuses(11) += 3
        If chkBlueCC.Checked Then bonuses(13) += 3
        If chkYellowCC.Checked Then bonuses(12) += 100
        If chkOrangeCC.Checked Then bonuses(14) += 5
        If chkPinkCC.Checked Then bonuses(8) += 5
        If chkSkyBlueCC.Checked Then bonuses(29) += 5
        If chkWhiteCC.Checked Then bonuses(27) += 5
        If chkGrayCC.Checked Then bonuses(3) += 30
        If chkYellowBalloon.Checked Then bonuses(1) += 150
        If chkPinkBalloon.Checked Then bonuses(28) += 50
        If chkBlueBalloon.Checked Then bonuses(3) += 100

        Dim allStats As Integer = 0
        If chkBeauFL.Checked Then allStats += 3
        If chkSugar.Checked Then allStats += 5
        bonuses(4) += allStats
        bonuses(25) += allStats
        bonuses(11) += allStats
        bonuses(13) += allStats
        If chkBeauSM.Checked Then bonuses(59) += 50
        If chkBeauDK.Checked Then bonuses(12) += 420

        If chkFLY.Checked Then bonuses(2) += 15
        If chkFOR.Checked Then bonuses(3) += 150
        If chkFUN.Checked Then bonuses(28) += 200
        If chkFlash.Checked Then bonuses(2) += 30
        If chkVelocity.Checked Then bonuses(2) += 50
        If chkPumpkin.Checked Then bonuses(1) += 100
        If chkUpcut.Checked Then bonuses(34) += 20
        If chkLord.Checked Then
            bonuses(1) += 999
            bonuses(16) += 10
            bonuses(17) += 10
            bonuses(2) += 20
        End If
    End Sub
#End Region

End Class
