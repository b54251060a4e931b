' Fills and reacts to frmSim's equipment and buff combo boxes: ring refine lists and stat text,
' mask and cloak descriptions, bless-type lists, and the fourteen buff slots. Each
' SelectedIndexChanged handler here uses the shared LOCK flag. A user-raised event (sender not
' Nothing) takes the lock, updates its own controls, calls runCharacterCheck and releases the
' lock, and events raised in the meantime return at once. Calling a handler with sender Nothing
' updates its controls without touching LOCK or running the check, which leaves that to the
' caller. Buff lists are built from the job and hero selections at fill time, and checkBuffs reads
' the resulting selections to build its warnings.
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    '//////// equipment boxes
    Private Sub setRing(ByRef ringName As ComboBox, ByRef ringRefine As ComboBox, ByRef ringDesc As Label)
        ' Clearing first keeps a change of ring type from leaving stale refine levels behind; each
        ' item's value is the refine level that getRing reads back.
        ringRefine.Items.Clear()
        ' Ring value 0 and values 5 to 7 offer only the blank level 0, so they can't be refined;
        ' values 1 to 4 also offer +1 through +20. Any other value adds no items, and the
        ' SelectedIndex = 0 below would then throw on the empty list.
        Select Case CInt(ringName.SelectedItem.Value)
            Case 0
                ringRefine.Items.Add(New ListItem("", "0"))
            Case 5, 6, 7
                ringRefine.Items.Add(New ListItem("", "0"))
            Case 1, 2, 3, 4
                ringRefine.Items.Add(New ListItem("", "0"))
                ' Twenty levels plus the blank give 21 items, so an item's index equals its refine
                ' level.
                For a = 1 To 20
                    ringRefine.Items.Add(New ListItem("+" + a.ToString, a.ToString))
                Next
        End Select
        ' Every ring change starts unrefined, and getRing then reads this fresh selection.
        ringRefine.SelectedIndex = 0
        getRing(ringName, ringRefine, ringDesc)
    End Sub
    ''' <summary>
    ''' Builds the description in two passes: the first sets the stat label from the ring value, and
    ''' the second appends the bonus number and a line break. Both combos need a selection, which
    ''' setRing ensures.
    ''' </summary>
    Private Sub getRing(ByRef ringName As ComboBox, ByRef ringRefine As ComboBox, ByRef ringDesc As Label)
        Select Case CInt(ringName.SelectedItem.Value)
            ' Value 0 leaves the text empty, and the second pass appends nothing to it.
            Case 0
                ringDesc.Text = ""
            Case 1
                ringDesc.Text = "STR +"
            Case 2
                ringDesc.Text = "STA +"
            Case 3
                ringDesc.Text = "DEX +"
            Case 4
                ringDesc.Text = "INT +"
            Case 5, 6, 7
                ringDesc.Text = "All Stats +"
        End Select
        ' This pass appends to the label set above, so the two Select blocks must stay in this
        ' order.
        Select Case CInt(ringName.SelectedItem.Value)
            Case 1, 2, 3, 4
                ' The bonus is the refine level plus one up to +10, then grows by 2 per level to
                ' +15, by 3 to +17, by 4 to +19 and by 5 at +20. Example: at +12 it is 11, plus 2
                ' for +11 and 2 for +12, giving 15, so ring value 1 reads "STR +15".
                Select Case CInt(ringRefine.SelectedItem.Value)
                    Case 0
                        ringDesc.Text += "1" + vbCrLf
                    Case 1
                        ringDesc.Text += "2" + vbCrLf
                    Case 2
                        ringDesc.Text += "3" + vbCrLf
                    Case 3
                        ringDesc.Text += "4" + vbCrLf
                    Case 4
                        ringDesc.Text += "5" + vbCrLf
                    Case 5
                        ringDesc.Text += "6" + vbCrLf
                    Case 6
                        ringDesc.Text += "7" + vbCrLf
                    Case 7
                        ringDesc.Text += "8" + vbCrLf
                    Case 8
                        ringDesc.Text += "9" + vbCrLf
                    Case 9
                        ringDesc.Text += "10" + vbCrLf
                    Case 10
                        ringDesc.Text += "11" + vbCrLf
                    Case 11
                        ringDesc.Text += "13" + vbCrLf
                    Case 12
                        ringDesc.Text += "15" + vbCrLf
                    Case 13
                        ringDesc.Text += "17" + vbCrLf
                    Case 14
                        ringDesc.Text += "19" + vbCrLf
                    Case 15
                        ringDesc.Text += "21" + vbCrLf
                    Case 16
                        ringDesc.Text += "24" + vbCrLf
                    Case 17
                        ringDesc.Text += "27" + vbCrLf
                    Case 18
                        ringDesc.Text += "31" + vbCrLf
                    Case 19
                        ringDesc.Text += "35" + vbCrLf
                    Case 20
                        ringDesc.Text += "40" + vbCrLf
                End Select
            ' These rings have no refine choice, so their bonus is fixed: 1 for values 5 and 7,
            ' and 3 for value 6.
            Case 5, 7
                ringDesc.Text += "1" + vbCrLf
            Case 6
                ringDesc.Text += "3" + vbCrLf
        End Select
    End Sub

    ''' <summary>
    ''' Shows the description of the equipment item whose id is the selected value.
    ''' </summary>
    Private Sub lstMaskName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMaskName.SelectedIndexChanged
        ' A user event arriving while another handler holds LOCK is dropped; a direct call with
        ' sender Nothing always runs.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        ' Holding the lock stops handlers raised by changes made below from each running
        ' runCharacterCheck on their own.
        If sender IsNot Nothing Then LOCK = True
        Dim item = getEquipItem(CInt(lstMaskName.SelectedItem.Value))
        lblMaskDesc.Text = getEquipItemInfo(item, 0)
        ' In a single-line If, the colon keeps both statements inside Then, so only the call that
        ' took the lock runs the check and releases it.
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' Follows the same lock pattern as the mask handler, with an extra rule for the cloak's bless
    ''' type.
    ''' </summary>
    Private Sub lstCloakName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCloakName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        Dim item = getEquipItem(CInt(lstCloakName.SelectedItem.Value))
        lblCloakDesc.Text = getEquipItemInfo(item, 0)
        ' With no cloak (value 0), the bless type goes back to its first entry. If that changes
        ' the index, the bless list's own handler is raised, but it returns at once whenever LOCK
        ' is held.
        If CInt(lstCloakName.SelectedItem.Value) = 0 Then lstCloakBlessType.SelectedIndex = 0
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub

    ''' <summary>
    ''' Rebuilds the cloak's bless value list from its chosen bless type.
    ''' </summary>
    Private Sub lstCloakBlessType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCloakBlessType.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        ' Repeats the no-cloak rule here, so a bless type other than the first can't stay selected
        ' without a cloak. When LOCK is set, the nested event that this index change raises
        ' returns immediately.
        If CInt(lstCloakName.SelectedItem.Value) = 0 Then lstCloakBlessType.SelectedIndex = 0
        ' setBlessValues gets the type list together with the value list it pairs with.
        setBlessValues(lstCloakBlessType, lstCloakBlessVal)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' Each suit handler below uses the same lock pattern, pairing one suit bless-type list with
    ''' its own value list.
    ''' </summary>
    Private Sub lstSuitBlessType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitBlessType.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setBlessValues(lstSuitBlessType, lstSuitBlessVal)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitBlessType0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitBlessType0.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setBlessValues(lstSuitBlessType0, lstSuitBlessVal0)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitBlessType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitBlessType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setBlessValues(lstSuitBlessType1, lstSuitBlessVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitBlessType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitBlessType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setBlessValues(lstSuitBlessType2, lstSuitBlessVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub

    '//////////// Bufff functions
    Private Sub fillAllBuffs()
        ' All fourteen slots get the same list for the current job and hero. Each refill puts that
        ' slot back on the blank entry, dropping any earlier choice.
        fillBuff(lstBuff1)
        fillBuff(lstBuff2)
        fillBuff(lstBuff3)
        fillBuff(lstBuff4)
        fillBuff(lstBuff5)
        fillBuff(lstBuff6)
        fillBuff(lstBuff7)
        fillBuff(lstBuff8)
        fillBuff(lstBuff9)
        fillBuff(lstBuff10)
        fillBuff(lstBuff11)
        fillBuff(lstBuff12)
        fillBuff(lstBuff13)
        fillBuff(lstBuff14)
    End Sub
    ''' <summary>
    ''' Builds one slot's list in three stages: buffs shared by a group of jobs, then buffs for the
    ''' exact job with some gated by hero level, then starred entries that every job gets.
    ''' </summary>
    Private Sub fillBuff(ByRef lstBuff As ComboBox)
        lstBuff.Items.Clear()
        Dim job, hero As Integer
        ' Job and hero are read at fill time, so the list matches them only until they change and
        ' the slots are filled again.
        job = lstJob.SelectedItem.Value
        hero = lstHero.SelectedItem.Value

        ' The blank entry has value 0, which isRepeatBuff ignores, so empty slots never count as
        ' repeats.
        lstBuff.Items.Add(New ListItem("", "0"))
        ' Jobs 1, 5 and 6 share one list, jobs 3, 9 and 10 another, and jobs 4, 11 and 12 a third;
        ' other jobs, such as 7 and 8, get nothing here. Display order differs from value order,
        ' so code must go by Value, not by index.
        Select Case job
            Case 1, 5, 6
                lstBuff.Items.Add(New ListItem("Protection", "1"))
                lstBuff.Items.Add(New ListItem("Pan Barrier", "2"))
                lstBuff.Items.Add(New ListItem("Empower Weapon", "5"))
                lstBuff.Items.Add(New ListItem("Smite Axe", "4"))
                lstBuff.Items.Add(New ListItem("Axe Mastery", "7"))
                lstBuff.Items.Add(New ListItem("Blazing Sword", "3"))
                lstBuff.Items.Add(New ListItem("Sword Mastery", "6"))
            Case 3, 9, 10
                lstBuff.Items.Add(New ListItem("Patience", "14"))
                lstBuff.Items.Add(New ListItem("Quick Step", "22"))
                lstBuff.Items.Add(New ListItem("Mental Sign", "19"))
                lstBuff.Items.Add(New ListItem("Prevention", "15"))
                lstBuff.Items.Add(New ListItem("Haste", "25"))
                lstBuff.Items.Add(New ListItem("Cat's Reflex", "23"))
                lstBuff.Items.Add(New ListItem("Cannon Ball", "17"))
                lstBuff.Items.Add(New ListItem("Heap Up", "16"))
                lstBuff.Items.Add(New ListItem("Beef Up", "20"))
                lstBuff.Items.Add(New ListItem("Accuracy", "24"))
                lstBuff.Items.Add(New ListItem("Stonehand", "21"))
            Case 4, 11, 12
                lstBuff.Items.Add(New ListItem("Fast Walker", "43"))
                lstBuff.Items.Add(New ListItem("Dark Illusion", "42"))
                lstBuff.Items.Add(New ListItem("Perfect Block", "44"))
                lstBuff.Items.Add(New ListItem("Counterattack", "45"))
                lstBuff.Items.Add(New ListItem("Yo-Yo mastery", "40"))
                lstBuff.Items.Add(New ListItem("Bow Mastery", "41"))
        End Select
        ' Hero 1 or higher adds one more buff for every job here except 9, and hero 2 or higher
        ' adds another for jobs 5 and 11. Jobs 7 and 8 both show Special INT Mastery but with
        ' different values, 60 and 61.
        Select Case job
            Case 5
                lstBuff.Items.Add(New ListItem("Berserk", "11"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special One-handed Mastery", "56"))
                If hero >= 2 Then lstBuff.Items.Add(New ListItem("Ultimate Defense", "53"))
            Case 6
                lstBuff.Items.Add(New ListItem("Guard", "8"))
                lstBuff.Items.Add(New ListItem("Rage", "10"))
                lstBuff.Items.Add(New ListItem("Pain Reflection", "9"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special Two-handed Mastery", "57"))
            Case 7
                lstBuff.Items.Add(New ListItem("Fire Mastery", "35"))
                lstBuff.Items.Add(New ListItem("Earth Mastery", "37"))
                lstBuff.Items.Add(New ListItem("Wind Mastery", "39"))
                lstBuff.Items.Add(New ListItem("Lightning Mastery", "36"))
                lstBuff.Items.Add(New ListItem("Water Mastery", "38"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special INT Mastery", "60"))
            Case 8
                lstBuff.Items.Add(New ListItem("Crucio Spell", "34"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special INT Mastery", "61"))
            Case 9
                lstBuff.Items.Add(New ListItem("Protect", "27"))
                lstBuff.Items.Add(New ListItem("Holyguard", "28"))
                lstBuff.Items.Add(New ListItem("Spirit Fortune", "29"))
            Case 10
                lstBuff.Items.Add(New ListItem("Asmodeus", "32"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special Knuckle Mastery", "62"))
            Case 11
                lstBuff.Items.Add(New ListItem("Fast Shot", "51"))
                lstBuff.Items.Add(New ListItem("Nature", "52"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special Bow Mastery", "59"))
                If hero >= 2 Then lstBuff.Items.Add(New ListItem("Eye of the Hawk", "54"))
            Case 12
                lstBuff.Items.Add(New ListItem("Enchant Blood", "48"))
                lstBuff.Items.Add(New ListItem("Enchant Poison", "47"))
                lstBuff.Items.Add(New ListItem("Enchant Absorb", "49"))
                lstBuff.Items.Add(New ListItem("Critical Swing", "46"))
                If hero >= 1 Then lstBuff.Items.Add(New ListItem("Special Yo-Yo Mastery", "58"))
        End Select


        ' Each starred entry reuses its unstarred buff's value negated, e.g. *Patience is -14
        ' against Patience 14. isRepeatBuff takes the absolute value, so choosing both counts as a
        ' repeat. *Geburah Tiphreth (-31) has no unstarred entry in these lists.
        lstBuff.Items.Add(New ListItem("*Patience", "-14"))
        lstBuff.Items.Add(New ListItem("*Quick Step", "-22"))
        lstBuff.Items.Add(New ListItem("*Mental Sign", "-19"))
        lstBuff.Items.Add(New ListItem("*Haste", "-25"))
        lstBuff.Items.Add(New ListItem("*Cat's Reflex", "-23"))
        lstBuff.Items.Add(New ListItem("*Cannon Ball", "-17"))
        lstBuff.Items.Add(New ListItem("*Heap Up", "-16"))
        lstBuff.Items.Add(New ListItem("*Beef Up", "-20"))
        lstBuff.Items.Add(New ListItem("*Accuracy", "-24"))

        lstBuff.Items.Add(New ListItem("*Protect", "-27"))
        lstBuff.Items.Add(New ListItem("*Holyguard", "-28"))
        lstBuff.Items.Add(New ListItem("*Spirit Fortune", "-29"))

        lstBuff.Items.Add(New ListItem("*Geburah Tiphreth", "-31"))

        ' The slot starts on the blank entry after every refill.
        lstBuff.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Rebuilds the buff warning text from scratch on each call.
    ''' </summary>
    Private Sub checkBuffs()
        lblBuffWarning.Text = ""

        ' bad is only ever set to True and nothing short-circuits, so every slot goes to isBadBuff
        ' with its level box and label, even after one slot is found bad.
        Dim bad As Boolean = False
        If isBadBuff(lstBuff1, lstBuffLv1, lblBuff1) Then bad = True
        If isBadBuff(lstBuff2, lstBuffLv2, lblBuff2) Then bad = True
        If isBadBuff(lstBuff3, lstBuffLv3, lblBuff3) Then bad = True
        If isBadBuff(lstBuff4, lstBuffLv4, lblBuff4) Then bad = True
        If isBadBuff(lstBuff5, lstBuffLv5, lblBuff5) Then bad = True
        If isBadBuff(lstBuff6, lstBuffLv6, lblBuff6) Then bad = True
        If isBadBuff(lstBuff7, lstBuffLv7, lblBuff7) Then bad = True
        If isBadBuff(lstBuff8, lstBuffLv8, lblBuff8) Then bad = True
        If isBadBuff(lstBuff9, lstBuffLv9, lblBuff9) Then bad = True
        If isBadBuff(lstBuff10, lstBuffLv10, lblBuff10) Then bad = True
        If isBadBuff(lstBuff11, lstBuffLv11, lblBuff11) Then bad = True
        If isBadBuff(lstBuff12, lstBuffLv12, lblBuff12) Then bad = True
        If isBadBuff(lstBuff13, lstBuffLv13, lblBuff13) Then bad = True
        If isBadBuff(lstBuff14, lstBuffLv14, lblBuff14) Then bad = True

        ' One message covers any number of bad slots.
        If bad Then lblBuffWarning.Text += "You cannot use one or more of your selected buffs." + vbCrLf

        ' The repeat check runs whether or not a bad buff was found, so both messages can appear
        ' together.
        If isRepeatBuff() Then lblBuffWarning.Text += "You are buff stacking, you probably shouldn't do that." + vbCrLf
    End Sub
    ''' <summary>
    ''' Returns True if any buff id fills two slots, counting a starred entry and its unstarred twin
    ''' as the same id, or if any two of ids 47, 48 and 49 are chosen together.
    ''' </summary>
    Private Function isRepeatBuff() As Boolean
        Dim i As Integer
        ' VB array bounds are inclusive, so arr has 100 entries, indices 0 to 99; every value the
        ' lists add has an absolute value of at most 62.
        Dim arr(99) As Boolean
        For a = 0 To 99
            arr(a) = False
        Next
        ' Each slot marks its id as seen, and a second sighting returns at once. Example: Patience
        ' (14) in slot 1 and *Patience (-14) in slot 2 both give i = 14, so the slot 2 line
        ' returns True. A blank slot gives 0 and only marks arr(0), which is never tested.
        i = Math.Abs(CInt(lstBuff1.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff2.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff3.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff4.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff5.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff6.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff7.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff8.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff9.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff10.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff11.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff12.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff13.SelectedItem.Value))
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True
        i = Math.Abs(CInt(lstBuff14.SelectedItem.Value))
        ' Once all fourteen slots pass, no id appears twice.
        If i > 0 AndAlso arr(i) Then Return True Else arr(i) = True

        ' Peopl just need to learn
        If arr(47) And arr(48) Then Return True
        ' These pair tests run only after all slots were marked without a direct repeat. Enchant
        ' Poison (47), Blood (48) and Absorb (49) are three different ids, so any two of them
        ' together are flagged here.
        If arr(47) And arr(49) Then Return True
        If arr(48) And arr(49) Then Return True

        ' Reached only when no id repeats and at most one of 47, 48 and 49 is chosen.
        Return False
    End Function

End Class
