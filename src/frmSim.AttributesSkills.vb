Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One line of text for an attribute id (1 to MAX_ATR) and its value, e.g. "STR +3", "Attack
    ''' -300", "Attack Speed +25%". Attack speed (12) is stored times 20, so 500 shows as 25%. Ids
    ''' 42 and 46 carry no number and give only their name. With value 0 every id gives its own
    ''' text ("STR +0", "STR +0%"), which labels the Manual Bonus rows.
    ''' </summary>
    Private Function getAttributeText(ByVal type As Integer, ByVal value As Integer) As String
        ' The index is the attribute id; a name ending in "%" shows its value as a percentage.
        Dim names() As String = {"", _
            "HP", "Speed%", "Defense", "STR", "Sword Attack", "Axe Attack", "DEX%", "Critical Rate%", "INT%", "All Stats%", _
            "DEX", "Attack Speed%", "INT", "Hit Rate%", "HP%", "Attack%", "Defense%", "Yo-Yo Attack", "Bow Attack", "MP%", _
            "Reflect Damage%", "Block%", "Magic Resistance%", "STA%", "STA", "Critical Damage%", "Decrease Casting Time%", "Attack", "Evade%", "Electric Mastery%", _
            "Fire Mastery%", "Wind Mastery%", "Magic Attack", "Overall Damage%", "Rage Attack", "Rage Defense%", "Heal", "Heal Rate%", "Prevention%", "Knuckle Attack", _
            "HP Recovery", "Special Effect", "Asmodeus Attack%", "Earth Mastery%", "Water Mastery%", "Damage Avoidance", "Enchant Poison%", "Enchant Blood%", "Enchant Absorb%", "Eye of the Hawk%", _
            "Special One-handed Attack", "Special Two-handed Attack", "Special Yo-Yo Attack", "Special Bow Attack", "Special Knuckle Attack", "STR%", "Blood Suck%", "PvP Damage%", "Decrease FP and MP Use%", "MP", _
            "FP", "Jump%", "Element Attack", "MP Recovery", "FP Recovery", "Magic Attack%", "Critical Resist%", "Melee Block%", "Ranged Block%", "Skill Damage%", _
            "PvE Damage%", "EXP%", "Drop Rate%"}
        ' The table runs from index 1 to 73, with a blank entry at 0, so a type below 0 or above
        ' 73 throws IndexOutOfRangeException instead of returning text.
        Dim name As String = names(type)
        ' These two return before the value is looked at, so any value, 0 included, gives the same
        ' bare name.
        If type = 42 OrElse type = 46 Then Return name

        ' A Double, so that dividing attack speed keeps its fraction: 510 shows as "Attack Speed
        ' +25.5%", while 500 shows as "+25" with no decimals.
        Dim shown As Double = value
        ' Only id 12 is scaled; every other id shows its stored value unchanged.
        If type = 12 Then shown = value / 20
        Dim percent As String = ""
        ' The "%" moves from the name to after the number. For example, "Critical Rate%" with 5
        ' becomes "Critical Rate +5%".
        If name.EndsWith("%") Then
            name = name.TrimEnd("%"c)
            percent = "%"
        End If
        ' Negative numbers bring their own sign; zero and up get a "+".
        If shown < 0 Then Return name & " " & shown.ToString & percent
        ' Zero and positive values take this path, so 0 reads "+0" and never "-0". Example:
        ' "Attack" with 200 gives "Attack +200".
        Return name & " +" & shown.ToString & percent
    End Function

    ''' <summary>
    ''' Fills the skill lists for the job and hero status: the vagrant skills (to 10) for every job,
    ''' the first job's skills (to 20) for jobs 1 to 12, the second job's (to 10) for jobs 5 to 12,
    ''' and for them the master skill (masters and heroes) and the hero skill (heroes), each to 5.
    ''' A "" or missing name leaves a list blank; addSkill disables every list it rebuilds, so each
    ''' used list is enabled here. First job slot 3 stays blank for every job, and Blade and
    ''' Ringmaster leave second job slots 3, 6 and 9 blank, as the preset codes have them.
    ''' </summary>
    Private Sub buildSkills()
        ' The vagrant list does not depend on the job, so it is filled even for a job value that
        ' no Case below matches.
        Dim vagrant() As String = {"Clean Hit", "Brandish", "Overcutter"}
        ' Empty arrays and "" are the defaults for any job a Select leaves unmatched; every list
        ' in those groups is then blanked by the loop below.
        Dim first() As String = {}
        Dim second() As String = {}
        Dim master As String = ""
        Dim hero As String = ""

        ' A first-job list is shared by a job value and its two second jobs: 1 with 5 and 6, 2
        ' with 7 and 8, and so on. This needs a job to be selected, or SelectedItem is Nothing.
        Select Case CInt(lstJob.SelectedItem.Value)
            Case 1, 5, 6
                ' Position in the array is the slot, which is why "" placeholders stand in. This
                ' group and Case 4 hold 17 names, so lstSkillF18 stays blank for them. Cases 2 and
                ' 3 fill all 18.
                first = New String() {"Keenwheel", "Splmash", "", "Protection", "Blindside", "Reflex Hit", "Shield Bash", "Sneaker", "Pan Barrier", "Smite Axe", "Blazing Sword", "Sword Mastery", "Axe Mastery", "Empower Weapon", "Bloody Strike", "Guillotine", "Special Hit"}
            Case 2, 7, 8
                first = New String() {"Mental Strike", "Blinkpool", "", "Flame Ball", "Fire Boomerang", "Hot Air", "Water Ball", "Water Well", "Ice Missile", "Swordwind", "Strong Wind", "Wind Cutter", "Lightning Ball", "Lightning Shock", "Lightning Ram", "Spike Stone", "Rock Crash", "Spring Water"}
            Case 3, 9, 10
                first = New String() {"Heal", "Power Fist", "", "Patience", "Quick Step", "Mental Sign", "Temple Push", "Tampinghole", "Haste", "Heap Up", "Cat's Reflex", "Cannon Ball", "Beef Up", "Accuracy", "Stonehand", "Resurrection", "Circle Healing", "Prevention"}
            Case 4, 11, 12
                first = New String() {"Pulling", "Yo-Yo Mastery", "", "Dark Illusion", "Fast Walker", "Bow Mastery", "Slow Step", "Perfect Block", "Snitch", "Crossline", "Counterattack", "Deadly Swing", "Junk Arrow", "Aimed Shot", "Silent Shot", "Auto Shot", "Arrow Rain"}
        End Select

        ' Jobs 1 to 4 match no Case here, so they keep an empty second list and no master or hero
        ' skill.
        Select Case CInt(lstJob.SelectedItem.Value)
            Case 5
                second = New String() {"Armor Penetrate", "Blade Dance", "", "Hawk Attack", "Berserk", "", "Cross Strike", "Sonic Blade", "", "Spring Attack", "Silent Strike"}
                master = "Special One-handed Mastery"
                hero = "Ultimate Defense"
            Case 6
                second = New String() {"Charge", "Pain Dealer", "Guard", "Power Stump", "Rage", "Earth Divider", "Power Swing", "Pain Reflection"}
                master = "Special Two-handed Mastery"
                hero = "Heart of Fury"
            Case 7
                ' With 19 names, lstSkillS20 and lstSkillS21 stay blank. codeCharacter stores each
                ' skill list's SelectedIndex by its slot, so moving a name to another slot changes
                ' what existing codes load into it.
                second = New String() {"Firebird", "Stone Spear", "Void", "Thunderstrike", "Ice Shark", "Burning Field", "Earthquake", "Windfield", "Electric Shock", "Poison Cloud", "Meteo Shower", "Sand Storm", "Lightning Storm", "Blizzard", "Fire Mastery", "Earth Mastery", "Wind Mastery", "Lightning Mastery", "Water Mastery"}
                master = "Special INT Mastery"
                hero = "Hero Skill"
            Case 8
                second = New String() {"Demonology", "Psychic Bomb", "Crucio Spell", "Satanology", "Spirit Bomb", "Maximum Crisis", "Psychic Wall", "Psychic Square"}
                master = "Special INT Mastery"
                hero = "Hero Skill"
            Case 9
                second = New String() {"Holy Cross", "Protect", "", "Holyguard", "Heal Rain", "", "Merkaba Hanzelrusha", "Spirit Fortune", "", "Geburah Tiphreth", "Gvur Tialla"}
                master = "Special Mastery"
                hero = "Hero Skill"
            Case 10
                second = New String() {"Bgvur Tialbold", "Blood Fist", "Asmodeus", "Belial Smashing", "Piercing Serpent", "Asalraalaikum", "Sonic Hand", "Burst Crack"}
                master = "Special Knuckle Mastery"
                hero = "Hero Skill"
            Case 11
                second = New String() {"Ice Arrow", "Flame Arrow", "Poison Arrow", "Silent Arrow", "Piercing Arrow", "Triple Shot", "Fast Shot", "Nature"}
                master = "Special Bow Mastery"
                hero = "Eye of the Hawk"
            Case 12
                second = New String() {"Sneak Stab", "Vital Stab", "Hit of Penya", "Critical Swing", "Multi Stab", "Escape", "Enchant Poison", "Enchant Blood", "Enchant Absorb"}
                master = "Special Yo-Yo Mastery"
                hero = "Hero Skill"
        End Select
        ' Hero level 1 keeps the master skill only; 2 keeps both. For jobs 1 to 4, both are
        ' already "".
        If CInt(lstHero.SelectedItem.Value) < 1 Then master = ""
        If CInt(lstHero.SelectedItem.Value) < 2 Then hero = ""

        ' The four groups line up by index with names and maxLevels below. The last group is
        ' master then hero.
        Dim lists()() As ComboBox = { _
            New ComboBox() {lstSkillV1, lstSkillV2, lstSkillV3}, _
            New ComboBox() {lstSkillF1, lstSkillF2, lstSkillF3, lstSkillF4, lstSkillF5, lstSkillF6, lstSkillF7, lstSkillF8, lstSkillF9, lstSkillF10, lstSkillF11, lstSkillF12, lstSkillF13, lstSkillF14, lstSkillF15, lstSkillF16, lstSkillF17, lstSkillF18}, _
            New ComboBox() {lstSkillS1, lstSkillS2, lstSkillS3, lstSkillS4, lstSkillS5, lstSkillS6, lstSkillS7, lstSkillS8, lstSkillS9, lstSkillS10, lstSkillS11, lstSkillS12, lstSkillS13, lstSkillS14, lstSkillS15, lstSkillS16, lstSkillS17, lstSkillS18, lstSkillS19, lstSkillS20, lstSkillS21}, _
            New ComboBox() {lstSkillE1, lstSkillE2}}
        ' The master/hero array always has two entries, so lstSkillE1 and lstSkillE2 are both
        ' visited even when both names are "".
        Dim names()() As String = {vagrant, first, second, New String() {master, hero}}
        ' Group 0 is filled to level 10, group 1 to 20, group 2 to 10 and group 3 to 5.
        Dim maxLevels() As Integer = {10, 20, 10, 5}
        For g As Integer = 0 To 3
            For i As Integer = 0 To lists(g).Length - 1
                ' The length check lets a names array be shorter than its list group. Both the
                ' slots past its end and the "" slots fall to the blank branch.
                If i < names(g).Length AndAlso names(g)(i) <> "" Then
                    addSkill(lists(g)(i), names(g)(i), maxLevels(g))
                    ' Enabling comes after addSkill, which disables the list it rebuilds. Enabling
                    ' first would be undone.
                    lists(g)(i).Enabled = True
                Else
                    ' A blank slot keeps addSkill's disabled state, so cmdMaxSkV and similar
                    ' buttons leave it alone.
                    addSkill(lists(g)(i), "", 0)
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Any skill list: lblSkillWarning tells when first job skills are chosen below level 15 or
    ''' second job skills below level 60, the levels where lstCharacter_SelectedIndexChanged lets
    ''' those jobs start.
    ''' </summary>
    Private Sub lstSkill_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSkillV1.SelectedIndexChanged, lstSkillV2.SelectedIndexChanged, lstSkillV3.SelectedIndexChanged, lstSkillF1.SelectedIndexChanged, lstSkillF2.SelectedIndexChanged, lstSkillF3.SelectedIndexChanged, lstSkillF4.SelectedIndexChanged, lstSkillF5.SelectedIndexChanged, lstSkillF6.SelectedIndexChanged, lstSkillF7.SelectedIndexChanged, lstSkillF8.SelectedIndexChanged, lstSkillF9.SelectedIndexChanged, lstSkillF10.SelectedIndexChanged, lstSkillF11.SelectedIndexChanged, lstSkillF12.SelectedIndexChanged, lstSkillF13.SelectedIndexChanged, lstSkillF14.SelectedIndexChanged, lstSkillF15.SelectedIndexChanged, lstSkillF16.SelectedIndexChanged, lstSkillF17.SelectedIndexChanged, lstSkillF18.SelectedIndexChanged, lstSkillS1.SelectedIndexChanged, lstSkillS2.SelectedIndexChanged, lstSkillS3.SelectedIndexChanged, lstSkillS4.SelectedIndexChanged, lstSkillS5.SelectedIndexChanged, lstSkillS6.SelectedIndexChanged, lstSkillS7.SelectedIndexChanged, lstSkillS8.SelectedIndexChanged, lstSkillS9.SelectedIndexChanged, lstSkillS10.SelectedIndexChanged, lstSkillS11.SelectedIndexChanged, lstSkillS12.SelectedIndexChanged, lstSkillS13.SelectedIndexChanged, lstSkillS14.SelectedIndexChanged, lstSkillS15.SelectedIndexChanged, lstSkillS16.SelectedIndexChanged, lstSkillS17.SelectedIndexChanged, lstSkillS18.SelectedIndexChanged, lstSkillS19.SelectedIndexChanged, lstSkillS20.SelectedIndexChanged, lstSkillS21.SelectedIndexChanged, lstSkillE1.SelectedIndexChanged, lstSkillE2.SelectedIndexChanged
        ' A user change made while something else holds LOCK (buildSkills or a code load setting
        ' lists) returns at once. A call with Nothing runs even under the lock and neither takes
        ' nor releases it.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True

        ' Both flags start False. Only the first- and second-job lists are examined, so vagrant
        ' and master/hero choices never raise a warning.
        Dim blnFirst, blnSecond As Boolean
        For Each skillList As ComboBox In New ComboBox() {lstSkillF1, lstSkillF2, lstSkillF3, lstSkillF4, lstSkillF5, lstSkillF6, lstSkillF7, lstSkillF8, lstSkillF9, lstSkillF10, lstSkillF11, lstSkillF12, lstSkillF13, lstSkillF14, lstSkillF15, lstSkillF16, lstSkillF17, lstSkillF18}
            ' An index above 0 counts as a chosen skill; index 0 does not.
            If skillList.SelectedIndex > 0 Then blnFirst = True
        Next
        For Each skillList As ComboBox In New ComboBox() {lstSkillS1, lstSkillS2, lstSkillS3, lstSkillS4, lstSkillS5, lstSkillS6, lstSkillS7, lstSkillS8, lstSkillS9, lstSkillS10, lstSkillS11, lstSkillS12, lstSkillS13, lstSkillS14, lstSkillS15, lstSkillS16, lstSkillS17, lstSkillS18, lstSkillS19, lstSkillS20, lstSkillS21}
            If skillList.SelectedIndex > 0 Then blnSecond = True
        Next

        ' The label is cleared first so each call rebuilds it. Both warnings can show together,
        ' each ending in a line break.
        lblSkillWarning.Text = ""
        ' Example: any first-job skill at level 14 gives this warning; at level 15 it goes away.
        If blnFirst AndAlso CInt(lstLevel.SelectedItem.Value) < 15 Then lblSkillWarning.Text &= "Warning: First job skills need level 15." & vbCrLf
        If blnSecond AndAlso CInt(lstLevel.SelectedItem.Value) < 60 Then lblSkillWarning.Text &= "Warning: Second job skills need level 60." & vbCrLf

        If sender IsNot Nothing Then
            ' Only a real event runs the character check and unlocks. A caller passing Nothing
            ' does that itself under its own lock.
            runCharacterCheck()
            LOCK = False
        End If
    End Sub

    ''' <summary>
    ''' No LOCK is taken here, so a list whose index changes raises its own SelectedIndexChanged.
    ''' Disabled lists, the blank slots, are skipped.
    ''' </summary>
    Private Sub cmdMaxSkV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMaxSkV.Click
        ' Same rule as cmdMaxSkF for the vagrant skills.
        If lstSkillV1.Enabled Then lstSkillV1.SelectedIndex = lstSkillV1.Items.Count - 1
        If lstSkillV2.Enabled Then lstSkillV2.SelectedIndex = lstSkillV2.Items.Count - 1
        If lstSkillV3.Enabled Then lstSkillV3.SelectedIndex = lstSkillV3.Items.Count - 1
    End Sub

End Class
