Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region "Item data"
    ''' <summary>
    ''' Reads an item off the list entry that holds its value: "120 Big Sword: Bloody Slayer" gives
    ''' level 120, the Big Sword family (type, hands) and the name; "15: Petal Suit" gives level 15
    ''' and the slot of its list; masks and cloaks carry only a name. The job and gender come from
    ''' the block of buildJobStuff the value lies in, and "Ultimate" in the name makes it rare.
    ''' Figures no entry tells stay at the class defaults. The blank entry 0, or a value no list
    ''' holds now, gives Nothing.
    ''' </summary>
    Private Function getEquipItem(ByVal id As Integer) As equipItem
        ' The blank entry of every list carries the value 0, so it returns Nothing at once without
        ' scanning. Every caller reads Nothing as an empty slot and skips or blanks it.
        If id = 0 Then Return Nothing
        ' Weapon families as types 1 to 10 (getEquipItemInfo), shields as 0; Big Sword, Big Axe,
        ' Staff, Bow and Yo-Yo need both hands. The every-job block hands out the
        ' families whose job is given here.
        Dim families() As String = {"Shield", "Sword", "Axe", "Big Sword", "Big Axe", "Staff", "Wand", "Stick", "Knuckle", "Bow", "Yo-Yo"}
        ' Indexed like families, so a family's position is both its item type and its key here.
        ' "Big Sword" sits at 3, which gives type 3, two hands and, from familyJob, job 6.
        Dim familyHands() As Integer = {1, 1, 1, 2, 2, 2, 1, 1, 1, 2, 2}
        ' Read only for items of the every-job block (block 0). A 0 here leaves the item open to
        ' every job, as for shields, swords and axes.
        Dim familyJob() As Integer = {0, 0, 0, 6, 6, 2, 2, 3, 3, 4, 4}
        ' The first value of each job block of buildJobStuff: every job, then jobs 1 to 12, once
        ' for both genders, once in the male branch and once in the female one. Block n is for
        ' job n Mod 13 and gender n \ 13 (0 both, 1 male, 2 female).
        Dim blocks() As Integer = {26, 143, 251, 350, 450, 516, 518, 566, 567, 568, 569, 570, 576, _
            582, 601, 649, 697, 745, 793, 833, 873, 913, 953, 993, 1033, 1073, _
            1113, 1130, 1178, 1226, 1274, 1322, 1362, 1402, 1442, 1482, 1522, 1562, 1602}
        ' Masks and cloaks (15) get no range line; helmets 11, suits 12, gauntlets 13, boots 14.
        Dim lists() As ComboBox = {lstMaskName, lstCloakName, lstHelmName, lstSuitName, lstGauntName, lstBootName, lstPriName, lstSecName}
        ' Parallel to lists: the list where the value is found sets the slot type, so lstHelmName
        ' gives 11. The two weapon lists give 0, which stays only when the range line names no
        ' family; otherwise the family index replaces it.
        Dim types() As Integer = {15, 15, 11, 12, 13, 14, 0, 0}

        ' Lists are scanned in this order and the first match returns, so a value present in two
        ' lists takes the slot type of the earlier one. The swords and axes that buildOffHandItems
        ' copies into lstSecName share their values with lstPriName and are found there first.
        ' Their type comes from the family anyway, so the result is the same.
        For a As Integer = 0 To lists.Length - 1
            ' Values are compared as text against id.ToString. A list value therefore matches only
            ' when written in the plain decimal form of the number, such as "1642" and not
            ' "01642".
            For Each entry As ListItem In lists(a).Items
                If entry.Value = id.ToString Then
                    Dim item As New equipItem()
                    ' The limit of 2 splits at the first ": " only, so a name holding another ": "
                    ' stays whole. Text with no separator gives one part, which becomes the name
                    ' and leaves level and family untouched.
                    Dim parts() As String = Split(entry.Text, ": ", 2)
                    ' The last part is the name whether or not a range part came before it: "15:
                    ' Petal Suit" gives "Petal Suit", and an entry with no separator gives its
                    ' whole text.
                    item.name = parts(parts.Length - 1)
                    item.type = types(a)
                    ' Block 0 is the every-job, both-genders block. It also covers values below
                    ' the first block start (26) and values above 1641.
                    Dim block As Integer = 0
                    ' The off-hand shields (values above 1641) are for every job.
                    For b As Integer = 0 To blocks.Length - 1
                        ' The starts are ascending, so the last start not above id wins and names
                        ' the block holding id. For id 1000, the starts up to 993 (index 23) pass
                        ' and 1033 fails, so block is 23. An id above 1641 passes no test and
                        ' keeps block 0.
                        If id >= blocks(b) AndAlso id <= 1641 Then block = b
                    Next
                    ' For block 23, job is 23 Mod 13 = 10 and gender 23 \ 13 = 1. Block 27 gives
                    ' job 1 and gender 2, and block 13 gives job 0 and gender 1, the every-job
                    ' block of the male branch.
                    item.job = block Mod 13
                    item.gender = block \ 13
                    If parts.Length = 2 Then
                        ' Val reads the leading number and stops at the first letter: "120 Big
                        ' Sword" gives 120 and "15" gives 15.
                        item.level = CInt(Val(parts(0)))
                        ' Mid starts after the first space. "120 Big Sword" has its space at 4, so
                        ' the text from 5 is "Big Sword", index 3. "15" has no space: InStr
                        ' returns 0, Mid starts at 1 and gives "15", which matches no family, so
                        ' family is -1 and the slot type and hands stay as they were.
                        Dim family As Integer = Array.IndexOf(families, Mid(parts(0), InStr(parts(0), " ") + 1))
                        If family >= 0 Then
                            item.type = family
                            item.hands = familyHands(family)
                            ' Only the every-job block takes its job from the family. An item
                            ' found in a job block keeps that block's job whatever its family
                            ' lists.
                            If block = 0 Then item.job = familyJob(family)
                        End If
                    End If
                    ' The flag set here is the one openWeaponSockets checks before it opens the
                    ' five sockets.
                    If InStr(item.name, "Ultimate") > 0 Then item.rare = 1
                    ' A new equipItem is built on each call, so a caller may change the result
                    ' without touching any other lookup.
                    Return item
                End If
            Next
        Next
        ' A value that no list holds at present gets the same answer as the blank entry.
        Return Nothing
    End Function

    ''' <summary>
    ''' Weapons gain 2% a refine level as armor does (getEquipItemInfo); no figure sets rare
    ''' weapons apart.
    ''' </summary>
    Private Function getWeapMul(ByVal refine As Integer, ByVal rare As Integer) As Single
        ' The division is in floating point: refine 10 gives 1 + 10 / 50 = 1.2 and refine 0 gives
        ' 1. The rare argument does not enter the result.
        Return CSng(1 + (refine / 50))
    End Function

    ''' <summary>
    ''' The rings' scale (getRing) by refine level, which earrings and necklaces share.
    ''' </summary>
    Private Function getAccessoryBonus(ByVal refine As Integer) As Integer
        ' The refine level indexes the table directly, so it must lie from 0 to 20. Refine 0 gives
        ' 1, 10 gives 11, 12 gives 15 and 20 gives 40; the steps grow from 1 to 5 past level 10.
        Return New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 13, 15, 17, 19, 21, 24, 27, 31, 35, 40}(refine)
    End Function

    ''' <summary>
    ''' Warning lines for an item the character can't use: above its level, for another job (a
    ''' first job's item fits its second jobs too) or for the other gender.
    ''' </summary>
    Private Function getItemWarning(ByRef lstName As ComboBox, ByVal what As String) As String
        ' lstName, lstJob, lstLevel and lstGender must each have an entry selected, since
        ' SelectedItem is read without a check.
        Dim item As equipItem = getEquipItem(CInt(lstName.SelectedItem.Value))
        ' A blank slot, or a value no list holds, gives no warning at all.
        If item Is Nothing Then Return ""
        Dim job As Integer = CInt(lstJob.SelectedItem.Value)
        Dim warning As String = ""
        ' Levels are compared as integers and only a higher item level warns: an item level of 120
        ' against a character level of 120 passes.
        If item.level > CInt(lstLevel.SelectedItem.Value) Then warning &= "Warning: " & what & " needs level " & item.level.ToString & "." & vbCrLf
        ' Job 0 on the item means any job. For a character job above 4, (job - 3) \ 2 gives the
        ' first job it grew from: 5 and 6 give 1, 7 and 8 give 2, 9 and 10 give 3, 11 and 12 give
        ' 4. So a job-2 item gives no warning for job 7, since (7 - 3) \ 2 = 2, but warns for job
        ' 9.
        If item.job > 0 AndAlso item.job <> job AndAlso Not (job > 4 AndAlso (job - 3) \ 2 = item.job) Then warning &= "Warning: " & what & " is not for this job." & vbCrLf
        ' Gender 0 fits both. Otherwise the test asks whether "the item is male" differs from "the
        ' character's list value is 1". An item of gender 2 against a character value of "1" gives
        ' False <> True, which is a warning; any character value other than "1" counts as the
        ' female side.
        If item.gender > 0 AndAlso (item.gender = 1) <> (lstGender.SelectedItem.Value = "1") Then warning &= "Warning: " & what & " is for the other gender." & vbCrLf
        ' Each line ends with vbCrLf, so checkSuit can join the warnings of several slots into one
        ' label.
        Return warning
    End Function
#End Region

#Region "Options"
    ''' <summary>
    ''' The off hand holds nothing beside a two-handed weapon; otherwise a shield, and for a Blade
    ''' also the one-handed swords and axes of the weapon list.
    ''' </summary>
    Private Sub buildOffHandItems()
        ' The list is rebuilt from scratch on each call, so no entry from the previous weapon or
        ' job can stay behind.
        lstSecName.Items.Clear()
        ' The blank entry goes first so that index 0, selected at the end, is the empty off hand.
        lstSecName.Items.Add(New ListItem("", "0"))
        ' hidHands holds the main weapon's hands as lstPriName_SelectedIndexChanged stores them
        ' just before calling this. With "2", only the blank entry is added.
        If hidHands.Value <> "2" Then
            ' Only job 5 gets weapons in the off hand; every other job sees shields alone.
            If CInt(lstJob.SelectedItem.Value) = 5 Then
                For Each entry As ListItem In lstPriName.Items
                    Dim item As equipItem = getEquipItem(CInt(entry.Value))
                    ' Types 1 and 2 are Sword and Axe in getEquipItem's families, both one-handed.
                    ' The same ListItem objects are added, so their values equal those in
                    ' lstPriName.
                    If item IsNot Nothing AndAlso (item.type = 1 OrElse item.type = 2) Then lstSecName.Items.Add(entry)
                Next
            End If
            ' The shield values 1642 to 1652 lie above the 1641 cutoff in getEquipItem. Each
            ' resolves to the every-job block with gender 0, and through its "Shield" range line
            ' to type 0 with one hand.
            lstSecName.Items.Add(New ListItem("1 Shield: Wooden Shield", "1642"))
            lstSecName.Items.Add(New ListItem("10 Shield: Buckler", "1643"))
            lstSecName.Items.Add(New ListItem("20 Shield: Round Shield", "1644"))
            lstSecName.Items.Add(New ListItem("30 Shield: Iron Shield", "1645"))
            lstSecName.Items.Add(New ListItem("40 Shield: Steel Shield", "1646"))
            lstSecName.Items.Add(New ListItem("50 Shield: Knight Shield", "1647"))
            lstSecName.Items.Add(New ListItem("60 Shield: Guardian Shield", "1648"))
            lstSecName.Items.Add(New ListItem("75 Shield: Historic Shield", "1649"))
            lstSecName.Items.Add(New ListItem("90 Shield: Angel Shield", "1650"))
            lstSecName.Items.Add(New ListItem("105 Shield: Legendary Golden Shield", "1651"))
            lstSecName.Items.Add(New ListItem("120 Shield: Bloody Shield", "1652"))
        End If
        ' Setting the index raises the list's own event, which returns at once while a handler
        ' holds LOCK.
        lstSecName.SelectedIndex = 0
        ' The direct call with sender Nothing runs past the LOCK test, clears the off-hand options
        ' and writes their description. It leaves runCharacterCheck to the handler that called
        ' this.
        lstSecName_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Puts refine, statting and awakenings back on their blank entries and rebuilds the lists
    ''' that follow them.
    ''' </summary>
    Private Sub clearOptions(ByRef refine As ComboBox, ByRef statType1 As ComboBox, ByRef statVal1 As ComboBox, ByRef statType2 As ComboBox, ByRef statVal2 As ComboBox, ByRef awakeType1 As ComboBox, ByRef awakeVal1 As ComboBox, ByRef awakeType2 As ComboBox, ByRef awakeVal2 As ComboBox, ByRef awakeType3 As ComboBox, ByRef awakeVal3 As ComboBox)
        ' Only the first stat type is put back here. The second type and both values are handed to
        ' setStatValues with 1, the same call the first stat type's handlers make.
        refine.SelectedIndex = 0
        statType1.SelectedIndex = 0
        setStatValues(1, statType1, statVal1, statType2, statVal2)
        ' Each awakening type is blanked before its setAwakeValues call, so its value list is
        ' rebuilt for the blank type and not for the old one.
        awakeType1.SelectedIndex = 0
        setAwakeValues(awakeType1, awakeVal1)
        awakeType2.SelectedIndex = 0
        setAwakeValues(awakeType2, awakeVal2)
        awakeType3.SelectedIndex = 0
        setAwakeValues(awakeType3, awakeVal3)
    End Sub

    ''' <summary>
    ''' Closes all five weapon sockets and blanks their gems.
    ''' </summary>
    Private Sub clearWeaponSockets(ByRef sockType1 As ComboBox, ByRef sockVal1 As ComboBox, ByRef sockType2 As ComboBox, ByRef sockVal2 As ComboBox, ByRef sockType3 As ComboBox, ByRef sockVal3 As ComboBox, ByRef sockType4 As ComboBox, ByRef sockVal4 As ComboBox, ByRef sockType5 As ComboBox, ByRef sockVal5 As ComboBox)
        ' openWeaponSockets passes the same two numbers in the other order (5, 0) to open the
        ' sockets.
        setWeaponSockets(0, 5, sockType1, sockVal1, sockType2, sockVal2, sockType3, sockVal3, sockType4, sockVal4, sockType5, sockVal5)
        ' Each socket type then goes through selectSocketType so the gem lists follow the changed
        ' types, as the socket type handlers do after a user's choice.
        selectSocketType(sockType1, sockVal1)
        selectSocketType(sockType2, sockVal2)
        selectSocketType(sockType3, sockVal3)
        selectSocketType(sockType4, sockVal4)
        selectSocketType(sockType5, sockVal5)
    End Sub

    ''' <summary>
    ''' Used when a new main weapon is chosen. Beyond clearOptions, a weapon also has an element,
    ''' five sockets and a socket count to reset.
    ''' </summary>
    Private Sub clearPriOptions()
        clearOptions(lstPriRefine, lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2, lstPriAwakeType1, lstPriAwakeVal1, lstPriAwakeType2, lstPriAwakeVal2, lstPriAwakeType3, lstPriAwakeVal3)
        lstPriEleType.SelectedIndex = 0
        setElementValues(lstPriEleType, lstPriEleRefine)
        clearWeaponSockets(lstPriSockType1, lstPriSockVal1, lstPriSockType2, lstPriSockVal2, lstPriSockType3, lstPriSockVal3, lstPriSockType4, lstPriSockVal4, lstPriSockType5, lstPriSockVal5)
        ' With "0" here, setPriDesc passes 0 as the socket count until openWeaponSockets stores a
        ' new one.
        hidHandSocks1.Value = "0"
        lblPriDesc.Text = ""
    End Sub

    ''' <summary>
    ''' Mirrors clearPriOptions for the off-hand controls and hidHandSocks2.
    ''' </summary>
    Private Sub clearSecOptions()
        clearOptions(lstSecRefine, lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2, lstSecAwakeType1, lstSecAwakeVal1, lstSecAwakeType2, lstSecAwakeVal2, lstSecAwakeType3, lstSecAwakeVal3)
        lstSecEleType.SelectedIndex = 0
        setElementValues(lstSecEleType, lstSecEleRefine)
        clearWeaponSockets(lstSecSockType1, lstSecSockVal1, lstSecSockType2, lstSecSockVal2, lstSecSockType3, lstSecSockVal3, lstSecSockType4, lstSecSockVal4, lstSecSockType5, lstSecSockVal5)
        hidHandSocks2.Value = "0"
        lblSecDesc.Text = ""
    End Sub

    ''' <summary>
    ''' The suit has an element and four sockets of its own. Each socket is set to blank and rebuilt
    ''' through setSuitSocket rather than the weapon socket routines.
    ''' </summary>
    Private Sub clearSuitOptions()
        clearOptions(lstSuitRefine, lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2, lstSuitAwakeType1, lstSuitAwakeVal1, lstSuitAwakeType2, lstSuitAwakeVal2, lstSuitAwakeType3, lstSuitAwakeVal3)
        lstSuitEleType.SelectedIndex = 0
        setElementValues(lstSuitEleType, lstSuitEleRefine)
        lstSuitSockType1.SelectedIndex = 0
        setSuitSocket(lstSuitSockType1, lstSuitSockVal1)
        lstSuitSockType2.SelectedIndex = 0
        setSuitSocket(lstSuitSockType2, lstSuitSockVal2)
        lstSuitSockType3.SelectedIndex = 0
        setSuitSocket(lstSuitSockType3, lstSuitSockVal3)
        lstSuitSockType4.SelectedIndex = 0
        setSuitSocket(lstSuitSockType4, lstSuitSockVal4)
        lblSuitDesc.Text = ""
    End Sub

    ''' <summary>
    ''' The helmet's awakening lists carry the lstHat names. Helmets, gauntlets and boots have no
    ''' element or socket controls to reset.
    ''' </summary>
    Private Sub clearHelmOptions()
        clearOptions(lstHelmRefine, lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2, lstHatAwakeType1, lstHatAwakeVal1, lstHatAwakeType2, lstHatAwakeVal2, lstHatAwakeType3, lstHatAwakeVal3)
        lblHelmDesc.Text = ""
    End Sub

    Private Sub clearGauntOptions()
        clearOptions(lstGauntRefine, lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2, lstGauntAwakeType1, lstGauntAwakeVal1, lstGauntAwakeType2, lstGauntAwakeVal2, lstGauntAwakeType3, lstGauntAwakeVal3)
        lblGauntDesc.Text = ""
    End Sub

    Private Sub clearBootOptions()
        clearOptions(lstBootRefine, lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2, lstBootAwakeType1, lstBootAwakeVal1, lstBootAwakeType2, lstBootAwakeVal2, lstBootAwakeType3, lstBootAwakeVal3)
        lblBootDesc.Text = ""
    End Sub

    ''' <summary>
    ''' An Ultimate weapon opens all five sockets; the hand's socket count goes to hidHandSocks.
    ''' </summary>
    Private Function openWeaponSockets(ByVal item As equipItem, ByRef sockType1 As ComboBox, ByRef sockVal1 As ComboBox, ByRef sockType2 As ComboBox, ByRef sockVal2 As ComboBox, ByRef sockType3 As ComboBox, ByRef sockVal3 As ComboBox, ByRef sockType4 As ComboBox, ByRef sockVal4 As ComboBox, ByRef sockType5 As ComboBox, ByRef sockVal5 As ComboBox) As String
        ' A blank or non-rare item leaves the sockets as clearPriOptions or clearSecOptions closed
        ' them, which is why both name handlers clear before calling this.
        If item Is Nothing OrElse item.rare = 0 Then Return "0"
        setWeaponSockets(5, 0, sockType1, sockVal1, sockType2, sockVal2, sockType3, sockVal3, sockType4, sockVal4, sockType5, sockVal5)
        ' The count comes back as text because the caller stores it straight into a hidden field's
        ' Value.
        Return "5"
    End Function

    Private Sub setItemDesc(ByRef lstName As ComboBox, ByRef lstRefine As ComboBox, ByRef lblDesc As Label)
        ' The label is replaced, not added to, so setPriDesc and setSecDesc must call this before
        ' appending their socket text.
        lblDesc.Text = getEquipItemInfo(getEquipItem(CInt(lstName.SelectedItem.Value)), CInt(lstRefine.SelectedItem.Value))
    End Sub

    Private Sub setPriDesc()
        setItemDesc(lstPriName, lstPriRefine, lblPriDesc)
        ' The hand's stored socket count is passed twice, and the text that setWeaponSockets
        ' returns is appended below the item description.
        lblPriDesc.Text &= setWeaponSockets(CInt(hidHandSocks1.Value), CInt(hidHandSocks1.Value), lstPriSockType1, lstPriSockVal1, lstPriSockType2, lstPriSockVal2, lstPriSockType3, lstPriSockVal3, lstPriSockType4, lstPriSockVal4, lstPriSockType5, lstPriSockVal5)
    End Sub

    Private Sub setSecDesc()
        setItemDesc(lstSecName, lstSecRefine, lblSecDesc)
        ' Same as setPriDesc, using the off-hand controls and hidHandSocks2.
        lblSecDesc.Text &= setWeaponSockets(CInt(hidHandSocks2.Value), CInt(hidHandSocks2.Value), lstSecSockType1, lstSecSockVal1, lstSecSockType2, lstSecSockVal2, lstSecSockType3, lstSecSockVal3, lstSecSockType4, lstSecSockVal4, lstSecSockType5, lstSecSockVal5)
    End Sub

    ''' <summary>
    ''' Attribute ids of the earrings (Attack, Defense, HP, Critical Rate, MP, Hit Rate) by their
    ''' list values 1 to 6 and of the necklaces (Magic Attack, HP, Defense, Hit Rate) by 1 to 4;
    ''' each gives getAccessoryBonus.
    ''' </summary>
    Private ReadOnly earringAttributes() As Integer = {0, 28, 3, 1, 8, 60, 14}
    ''' <summary>
    ''' Index 0 of both tables is a placeholder: the list value indexes them directly, and every
    ''' reader checks first that the value is above 0.
    ''' </summary>
    Private ReadOnly necklaceAttributes() As Integer = {0, 33, 1, 3, 14}

    Private Sub setAccessoryDesc(ByRef lstName As ComboBox, ByRef lstRefine As ComboBox, ByRef lblDesc As Label, ByVal attributes() As Integer)
        ' Blanked first so that the blank entry (value 0) leaves an empty label.
        lblDesc.Text = ""
        Dim kind As Integer = CInt(lstName.SelectedItem.Value)
        ' Example: earring value 3 at refine 12 reads attribute id 1 from the table and amount
        ' getAccessoryBonus(12) = 15.
        If kind > 0 Then lblDesc.Text = getAttributeText(attributes(kind), getAccessoryBonus(CInt(lstRefine.SelectedItem.Value))) & vbCrLf
    End Sub
#End Region

#Region "Set check and totals"
    ''' <summary>
    ''' The set of the worn suit, named by the suit's name without its last word (Petal Suit:
    ''' Petal), and in pieces how many of suit, helmet, gauntlet and boots carry that name. No
    ''' set figures are known, so the set carries no effects. No suit gives Nothing.
    ''' </summary>
    Private Function getArmorSet(ByRef pieces As Integer) As setArmor
        ' Zeroed before any exit, so a caller sees 0 pieces when no suit is worn.
        pieces = 0
        Dim suit As equipItem = getEquipItem(CInt(lstSuitName.SelectedItem.Value))
        If suit Is Nothing Then Return Nothing
        Dim armorSet As New setArmor()
        ' Keeps everything before the last space: "Petal Suit" gives "Petal" and "Big Red Suit"
        ' gives "Big Red".
        armorSet.name = suit.name.Substring(0, suit.name.LastIndexOf(" "))
        ' The suit is counted along with the other three, so a worn suit always adds at least 1 to
        ' pieces by itself.
        For Each lstName As ComboBox In New ComboBox() {lstSuitName, lstHelmName, lstGauntName, lstBootName}
            Dim item As equipItem = getEquipItem(CInt(lstName.SelectedItem.Value))
            ' The space after the set name keeps "Petal" from matching a "Petalwing Helm": only
            ' names starting with "Petal " count. Masks and cloaks are not checked.
            If item IsNot Nothing AndAlso item.name.StartsWith(armorSet.name & " ") Then pieces += 1
        Next
        ' The set is returned with its effect fields at their defaults.
        Return armorSet
    End Function

    ''' <summary>
    ''' Runs after every change: the suit's set and how much of it is worn, the refine set effects
    ''' (checkSetRefine), and the warnings of the armor pieces and of both hands.
    ''' </summary>
    Private Sub checkSuit()
        Dim pieces As Integer
        ' getArmorSet fills pieces through its ByRef parameter.
        Dim armorSet As setArmor = getArmorSet(pieces)
        lblArmorSet.Text = ""
        ' Example: "Petal Set: 3 of 4 pieces". With no suit the label stays empty.
        If armorSet IsNot Nothing Then lblArmorSet.Text = armorSet.name & " Set: " & pieces.ToString & " of 4 pieces"
        ' checkSetRefine writes lblSetEffects, which sumEquipment also reads after calling it
        ' again.
        checkSetRefine()

        ' The suit gets a label of its own; the other three armor pieces share the next one.
        lblSuitWarning.Text = getItemWarning(lstSuitName, "Suit")
        ' Each piece's warnings end in vbCrLf, so the three blocks stack line by line in one
        ' label.
        lblArmorWarning.Text = getItemWarning(lstHelmName, "Helmet") & getItemWarning(lstGauntName, "Gauntlet") & getItemWarning(lstBootName, "Boots")
        lblPriWarning.Text = getItemWarning(lstPriName, "Weapon")
        lblSecWarning.Text = getItemWarning(lstSecName, "Off-hand item")
        ' hidHands is "2" when the main weapon needs both hands. This adds a line whenever the off
        ' hand still holds anything with a value above 0.
        If hidHands.Value = "2" AndAlso CInt(lstSecName.SelectedItem.Value) > 0 Then lblSecWarning.Text &= "Warning: The weapon needs both hands." & vbCrLf
    End Sub

    ''' <summary>
    ''' Adds what the equipment gives to bonuses (by attribute id): item attributes, statting,
    ''' awakenings, blessings, sockets, cards, rings, earrings, necklace and set effects. Options
    ''' count only where their slot holds an item; a blank type carries the value 0.
    ''' </summary>
    Private Sub sumEquipment(ByRef bonuses() As Integer)
        ' Stat codes 1 to 4 are STR, STA, DEX and INT.
        Dim stats() As Integer = {0, 4, 25, 11, 13}
        ' Card elements Fire, Water, Electric, Wind, Land raise their mastery by the grade (D 1 to A 4).
        Dim cards() As Integer = {0, 31, 45, 30, 32, 44}

        ' The order matters. Index s selects options(s) for the first six and picks the socket and
        ' card cases below, so the main weapon must stay at 0, the off hand at 1 and the suit at
        ' 2. Masks and cloaks (6 and 7) add only their item attributes.
        Dim items() As ComboBox = {lstPriName, lstSecName, lstSuitName, lstHelmName, lstGauntName, lstBootName, lstMaskName, lstCloakName}
        ' Statting (two type and value pairs) and awakenings (three pairs) of the first six.
        Dim options()() As ComboBox = { _
            New ComboBox() {lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2, lstPriAwakeType1, lstPriAwakeVal1, lstPriAwakeType2, lstPriAwakeVal2, lstPriAwakeType3, lstPriAwakeVal3}, _
            New ComboBox() {lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2, lstSecAwakeType1, lstSecAwakeVal1, lstSecAwakeType2, lstSecAwakeVal2, lstSecAwakeType3, lstSecAwakeVal3}, _
            New ComboBox() {lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2, lstSuitAwakeType1, lstSuitAwakeVal1, lstSuitAwakeType2, lstSuitAwakeVal2, lstSuitAwakeType3, lstSuitAwakeVal3}, _
            New ComboBox() {lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2, lstHatAwakeType1, lstHatAwakeVal1, lstHatAwakeType2, lstHatAwakeVal2, lstHatAwakeType3, lstHatAwakeVal3}, _
            New ComboBox() {lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2, lstGauntAwakeType1, lstGauntAwakeVal1, lstGauntAwakeType2, lstGauntAwakeVal2, lstGauntAwakeType3, lstGauntAwakeVal3}, _
            New ComboBox() {lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2, lstBootAwakeType1, lstBootAwakeVal1, lstBootAwakeType2, lstBootAwakeVal2, lstBootAwakeType3, lstBootAwakeVal3}}
        For s As Integer = 0 To items.Length - 1
            ' Each slot's item is looked up again here, so the totals always follow the current
            ' list choices.
            Dim item As equipItem = getEquipItem(CInt(items(s).SelectedItem.Value))
            ' An empty slot adds nothing, not even its options, sockets or cards, even when those
            ' lists still hold a choice.
            If item Is Nothing Then Continue For
            ' An unused attribute type is 0 and adds into bonuses(0), so the array must reach
            ' index 0 and every attribute id in use.
            bonuses(item.attType1) += item.attVal1
            bonuses(item.attType2) += item.attVal2
            bonuses(item.attType3) += item.attVal3
            ' Masks and cloaks have no options table, which is why only s from 0 to 5 reads
            ' options(s).
            If s < 6 Then
                ' a runs 0, 2, 4, 6, 8, and each step reads a type list at a and its value at a +
                ' 1. a = 0 and 2 are the two stat pairs; a = 4, 6 and 8 are the three awakenings.
                For a As Integer = 0 To 9 Step 2
                    If a < 4 Then
                        ' stats turns the stat code into the attribute id. A blank type (0) adds
                        ' its value to bonuses(0).
                        bonuses(stats(CInt(options(s)(a).SelectedItem.Value))) += CInt(options(s)(a + 1).SelectedItem.Value)
                    Else
                        ' awakeAttribute turns the awakening list value into the attribute id, as
                        ' it does for the blessings below.
                        bonuses(awakeAttribute(CInt(options(s)(a).SelectedItem.Value))) += CInt(options(s)(a + 1).SelectedItem.Value)
                    End If
                Next
            End If
            ' Only the two hands and the suit have sockets; helmet, gauntlets and boots fall
            ' through.
            Select Case s
                Case 0
                    sumWeaponSockets(bonuses, lstPriSockType1, lstPriSockVal1, lstPriSockType2, lstPriSockVal2, lstPriSockType3, lstPriSockVal3, lstPriSockType4, lstPriSockVal4, lstPriSockType5, lstPriSockVal5)
                Case 1
                    sumWeaponSockets(bonuses, lstSecSockType1, lstSecSockVal1, lstSecSockType2, lstSecSockVal2, lstSecSockType3, lstSecSockVal3, lstSecSockType4, lstSecSockVal4, lstSecSockType5, lstSecSockVal5)
                Case 2
                    sumSuitSockets(bonuses, lstSuitSockType1, lstSuitSockVal1, lstSuitSockType2, lstSuitSockVal2, lstSuitSockType3, lstSuitSockVal3, lstSuitSockType4, lstSuitSockVal4)
            End Select
            ' Only the two hands carry cards, and only while an item is in the slot.
            If s < 2 Then
                For c As Integer = 0 To 9
                    ' Cards are found by name on tabHands. Main weapon card 3 is "lstCardTypePri3"
                    ' and off-hand card 3 is "lstCardTypeSec3", with ten per hand numbered 0 to 9.
                    Dim cardType As ComboBox = tabHands.Controls("lstCardType" & If(s = 0, "Pri", "Sec") & c.ToString)
                    Dim cardVal As ComboBox = tabHands.Controls("lstCardVal" & If(s = 0, "Pri", "Sec") & c.ToString)
                    ' The type's index picks the element's mastery from cards, and the value's
                    ' index is the grade added. Type index 1 (Fire) with value index 4 (A) adds 4
                    ' to bonuses(31). A type at index 0 adds nothing.
                    If cardType.SelectedIndex > 0 Then bonuses(cards(cardType.SelectedIndex)) += cardVal.SelectedIndex
                Next
            End If
        Next
        ' The cloak's blessing is blank without a cloak (lstCloakBlessType); the Cashshop set's
        ' blessings need no item.
        Dim blessings() As ComboBox = {lstCloakBlessType, lstCloakBlessVal, lstSuitBlessType, lstSuitBlessVal, lstSuitBlessType0, lstSuitBlessVal0, lstSuitBlessType1, lstSuitBlessVal1, lstSuitBlessType2, lstSuitBlessVal2}
        ' Unlike the items above, the blessings are summed whether or not a cloak or suit is worn.
        ' Each pair adds its value to the attribute its type maps to.
        For a As Integer = 0 To blessings.Length - 1 Step 2
            bonuses(awakeAttribute(CInt(blessings(a).SelectedItem.Value))) += CInt(blessings(a + 1).SelectedItem.Value)
        Next

        ' Each ring is a pair of kind and refine lists, so both rings share one loop body.
        For Each ring() As ComboBox In New ComboBox()() {New ComboBox() {lstRing1Name, lstRing1Refine}, New ComboBox() {lstRing2Name, lstRing2Refine}}
            Dim kind As Integer = CInt(ring(0).SelectedItem.Value)
            ' The refine amount is read for every ring, blank ones too, so each ring's refine list
            ' needs a selection.
            Dim amount As Integer = getAccessoryBonus(CInt(ring(1).SelectedItem.Value))
            ' As getRing: rings 5 and 7 give all stats +1, ring 6 +3, whatever the refine.
            If kind > 4 Then amount = If(kind = 6, 3, 1)
            For stat As Integer = 1 To 4
                ' Kind 1 to 4 raises only the stat of that code: kind 2 at refine 10 adds
                ' getAccessoryBonus(10) = 11 to stats(2). Kind 0 matches no stat and adds nothing.
                If kind = stat OrElse kind > 4 Then bonuses(stats(stat)) += amount
            Next
        Next
        ' Each earring adds to one attribute only, so two earrings of the same kind add twice to
        ' the same entry.
        If CInt(lstEar1Name.SelectedItem.Value) > 0 Then bonuses(earringAttributes(CInt(lstEar1Name.SelectedItem.Value))) += getAccessoryBonus(CInt(lstEar1Refine.SelectedItem.Value))
        If CInt(lstEar2Name.SelectedItem.Value) > 0 Then bonuses(earringAttributes(CInt(lstEar2Name.SelectedItem.Value))) += getAccessoryBonus(CInt(lstEar2Refine.SelectedItem.Value))
        ' The necklace uses its own table, so its value 1 names a different attribute than an
        ' earring's value 1.
        If CInt(lstNecklaceName.SelectedItem.Value) > 0 Then bonuses(necklaceAttributes(CInt(lstNecklaceName.SelectedItem.Value))) += getAccessoryBonus(CInt(lstNecklaceRefine.SelectedItem.Value))

        ' pieces is filled through getArmorSet's ByRef parameter, as in checkSuit.
        Dim pieces As Integer
        Dim armorSet As setArmor = getArmorSet(pieces)
        If armorSet IsNot Nothing Then
            ' A set has eight effect slots, each with an attribute, a value and the pieces it
            ' needs. With 3 pieces worn, an effect needing 3 counts and one needing 4 does not.
            For a As Integer = 0 To 7
                If armorSet.attType(a) > 0 AndAlso armorSet.attReq(a) <= pieces Then bonuses(armorSet.attType(a)) += armorSet.attVal(a)
            Next
        End If

        ' The refine set effects as checkSetRefine words them: "Set: HP + 5%, All Stats +1, ...".
        checkSetRefine()
        ' An empty label means no refine set effect applies, and the parsing is skipped.
        If lblSetEffects.Text <> "" Then
            ' Mid from 6 skips the 5 characters of "Set: ", and the rest splits at each ", " into
            ' single effects.
            For Each effect As String In Split(Mid(lblSetEffects.Text, 6), ", ")
                ' The amount is read after the first "+". "HP + 5%" leaves " 5%", which Val reads
                ' as 5, dropping the percent sign; "All Stats +1" gives 1.
                Dim amount As Integer = CInt(Val(Split(effect, "+")(1)))
                ' The name is the text before the "+", trimmed: "HP + 5%" gives "HP". Names not
                ' listed below add nothing.
                Select Case Trim(Split(effect, "+")(0))
                    Case "HP"
                        bonuses(15) += amount
                    Case "All Stats"
                        ' "All Stats" adds its amount to each of the four stats through the same
                        ' table that statting uses.
                        For stat As Integer = 1 To 4
                            bonuses(stats(stat)) += amount
                        Next
                    Case "Hit Rate"
                        bonuses(14) += amount
                    Case "Block"
                        bonuses(22) += amount
                    Case "Magic"
                        bonuses(23) += amount
                End Select
            Next
        End If
    End Sub
#End Region

#Region "Handlers"
    ''' <summary>
    ''' A new weapon starts with blank options; an Ultimate one opens its sockets.
    ''' </summary>
    Private Sub lstPriName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriName.SelectedIndexChanged
        ' Every handler follows this pattern. A user change (sender set) is dropped while another
        ' handler holds LOCK, so selections changed in code inside a handler don't run their own
        ' handlers. A call with sender Nothing always runs, never takes LOCK and skips
        ' runCharacterCheck, leaving that to its caller.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        ' Read before clearing; clearPriOptions leaves the name list alone, so the choice stays.
        Dim item As equipItem = getEquipItem(CInt(lstPriName.SelectedItem.Value))
        ' Clearing must come first. It closes the sockets and sets hidHandSocks1 to "0", which
        ' openWeaponSockets then overwrites for an Ultimate weapon.
        clearPriOptions()
        hidHandSocks1.Value = openWeaponSockets(item, lstPriSockType1, lstPriSockVal1, lstPriSockType2, lstPriSockVal2, lstPriSockType3, lstPriSockVal3, lstPriSockType4, lstPriSockVal4, lstPriSockType5, lstPriSockVal5)
        ' The off-hand list follows whether this weapon needs both hands.
        Dim hands As String = "0"
        ' A blank main hand counts as "0", which is not two-handed.
        If item IsNot Nothing Then hands = item.hands.ToString
        ' The off-hand list is rebuilt only when two-handedness changes. Going from a one-handed
        ' sword to a Big Sword ("1" to "2") rebuilds it; going from blank to a sword ("0" to "1")
        ' keeps the current off hand.
        Dim rebuild As Boolean = (hands = "2") <> (hidHands.Value = "2")
        ' Stored before the rebuild, since buildOffHandItems reads hidHands.
        hidHands.Value = hands
        If rebuild Then buildOffHandItems()
        ' Runs last, so the description shows the socket count just stored.
        setPriDesc()
        ' Both statements after Then belong to the single-line If, so LOCK is released only by the
        ' handler that took it.
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' One handler serves the refine list and the five socket value lists, since each of them
    ''' changes only the description text.
    ''' </summary>
    Private Sub lstPriRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriRefine.SelectedIndexChanged, lstPriSockVal1.SelectedIndexChanged, lstPriSockVal2.SelectedIndexChanged, lstPriSockVal3.SelectedIndexChanged, lstPriSockVal4.SelectedIndexChanged, lstPriSockVal5.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' setStatValues gets 1 from the first type, 2 from the first value and 3 from the second type.
    ''' The second value changes only the totals and goes to lstEquipValue_SelectedIndexChanged.
    ''' </summary>
    Private Sub lstPriStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The element type rebuilds its refine list only; the weapon's description is not rewritten.
    ''' </summary>
    Private Sub lstPriEleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriEleType.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setElementValues(lstPriEleType, lstPriEleRefine)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' An awakening type rebuilds its value list; the value lists themselves feed only the totals.
    ''' </summary>
    Private Sub lstPriAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstPriAwakeType1, lstPriAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstPriAwakeType2, lstPriAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstPriAwakeType3, lstPriAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The gem list is rebuilt for the new type before the description reads it.
    ''' </summary>
    Private Sub lstPriSockType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriSockType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstPriSockType1, lstPriSockVal1)
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriSockType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriSockType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstPriSockType2, lstPriSockVal2)
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriSockType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriSockType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstPriSockType3, lstPriSockVal3)
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriSockType4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriSockType4.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstPriSockType4, lstPriSockVal4)
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstPriSockType5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriSockType5.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstPriSockType5, lstPriSockVal5)
        setPriDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' Unlike the main hand, an off-hand choice leaves hidHands and the off-hand list alone.
    ''' buildOffHandItems calls this with Nothing after each rebuild.
    ''' </summary>
    Private Sub lstSecName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        Dim item As equipItem = getEquipItem(CInt(lstSecName.SelectedItem.Value))
        clearSecOptions()
        ' Clearing comes before opening, as for the main weapon, so a non-Ultimate item keeps all
        ' five sockets closed.
        hidHandSocks2.Value = openWeaponSockets(item, lstSecSockType1, lstSecSockVal1, lstSecSockType2, lstSecSockVal2, lstSecSockType3, lstSecSockVal3, lstSecSockType4, lstSecSockVal4, lstSecSockType5, lstSecSockVal5)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The off-hand refine and socket values, like the main hand's, rewrite only the description.
    ''' </summary>
    Private Sub lstSecRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecRefine.SelectedIndexChanged, lstSecSockVal1.SelectedIndexChanged, lstSecSockVal2.SelectedIndexChanged, lstSecSockVal3.SelectedIndexChanged, lstSecSockVal4.SelectedIndexChanged, lstSecSockVal5.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecEleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecEleType.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setElementValues(lstSecEleType, lstSecEleRefine)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSecAwakeType1, lstSecAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSecAwakeType2, lstSecAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSecAwakeType3, lstSecAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecSockType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecSockType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstSecSockType1, lstSecSockVal1)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecSockType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecSockType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstSecSockType2, lstSecSockVal2)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecSockType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecSockType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstSecSockType3, lstSecSockVal3)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecSockType4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecSockType4.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstSecSockType4, lstSecSockVal4)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSecSockType5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSecSockType5.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        selectSocketType(lstSecSockType5, lstSecSockVal5)
        setSecDesc()
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        ' A new suit starts with refine, statting, awakenings, element and the four sockets blank,
        ' and the description is then written at the refine that clearOptions put back.
        clearSuitOptions()
        setItemDesc(lstSuitName, lstSuitRefine, lblSuitDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' A refine change rewrites the description only; the suit's options stay as they are.
    ''' </summary>
    Private Sub lstSuitRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitRefine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setItemDesc(lstSuitName, lstSuitRefine, lblSuitDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitEleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitEleType.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setElementValues(lstSuitEleType, lstSuitEleRefine)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSuitAwakeType1, lstSuitAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSuitAwakeType2, lstSuitAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstSuitAwakeType3, lstSuitAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitSockType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitSockType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        ' The suit's socket changes update only their own lists and leave lblSuitDesc as it is.
        setSuitSocket(lstSuitSockType1, lstSuitSockVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitSockType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitSockType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setSuitSocket(lstSuitSockType2, lstSuitSockVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitSockType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitSockType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setSuitSocket(lstSuitSockType3, lstSuitSockVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstSuitSockType4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuitSockType4.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setSuitSocket(lstSuitSockType4, lstSuitSockVal4)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' Helmets, gauntlets and boots follow the suit's pattern, minus the element and sockets.
    ''' </summary>
    Private Sub lstHelmName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHelmName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        clearHelmOptions()
        setItemDesc(lstHelmName, lstHelmRefine, lblHelmDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHelmRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHelmRefine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setItemDesc(lstHelmName, lstHelmRefine, lblHelmDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHelmStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHelmStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHelmStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHelmStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHelmStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHelmStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The helmet's awakening handlers carry the lstHat names, matching the controls that
    ''' clearHelmOptions resets.
    ''' </summary>
    Private Sub lstHatAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHatAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstHatAwakeType1, lstHatAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHatAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHatAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstHatAwakeType2, lstHatAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstHatAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHatAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstHatAwakeType3, lstHatAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' A new gauntlet starts with blank options before its description is written, as the other
    ''' armor pieces do.
    ''' </summary>
    Private Sub lstGauntName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        clearGauntOptions()
        setItemDesc(lstGauntName, lstGauntRefine, lblGauntDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntRefine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setItemDesc(lstGauntName, lstGauntRefine, lblGauntDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstGauntAwakeType1, lstGauntAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstGauntAwakeType2, lstGauntAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstGauntAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGauntAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstGauntAwakeType3, lstGauntAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' A new pair of boots follows the same order: clear the options, then write the description.
    ''' </summary>
    Private Sub lstBootName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootName.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        clearBootOptions()
        setItemDesc(lstBootName, lstBootRefine, lblBootDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootRefine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootRefine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setItemDesc(lstBootName, lstBootRefine, lblBootDesc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootStatType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootStatType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(1, lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootStatVal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootStatVal1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(2, lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootStatType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootStatType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setStatValues(3, lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootAwakeType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootAwakeType1.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstBootAwakeType1, lstBootAwakeVal1)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootAwakeType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootAwakeType2.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstBootAwakeType2, lstBootAwakeVal2)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstBootAwakeType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBootAwakeType3.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAwakeValues(lstBootAwakeType3, lstBootAwakeVal3)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' A change of ring kind calls setRing, while a refine change calls getRing with the same kind,
    ''' refine and label controls.
    ''' </summary>
    Private Sub lstRing1Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRing1Name.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setRing(lstRing1Name, lstRing1Refine, lblRing1Desc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstRing1Refine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRing1Refine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        getRing(lstRing1Name, lstRing1Refine, lblRing1Desc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstRing2Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRing2Name.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setRing(lstRing2Name, lstRing2Refine, lblRing2Desc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    Private Sub lstRing2Refine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRing2Refine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        getRing(lstRing2Name, lstRing2Refine, lblRing2Desc)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The same handler serves the earring's kind and refine lists, since setAccessoryDesc reads
    ''' both on every call.
    ''' </summary>
    Private Sub lstEar1Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEar1Name.SelectedIndexChanged, lstEar1Refine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAccessoryDesc(lstEar1Name, lstEar1Refine, lblEar1Desc, earringAttributes)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The second earring uses the same attribute table as the first, with its own lists and label.
    ''' </summary>
    Private Sub lstEar2Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEar2Name.SelectedIndexChanged, lstEar2Refine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAccessoryDesc(lstEar2Name, lstEar2Refine, lblEar2Desc, earringAttributes)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' The same pattern applies to the necklace, with necklaceAttributes in place of the earring
    ''' table.
    ''' </summary>
    Private Sub lstNecklaceName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstNecklaceName.SelectedIndexChanged, lstNecklaceRefine.SelectedIndexChanged
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        setAccessoryDesc(lstNecklaceName, lstNecklaceRefine, lblNecklaceDesc, necklaceAttributes)
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
    ''' <summary>
    ''' Lists that only carry a value, nothing depends on them but the totals.
    ''' </summary>
    Private Sub lstEquipValue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPriStatVal2.SelectedIndexChanged, lstPriEleRefine.SelectedIndexChanged, lstPriAwakeVal1.SelectedIndexChanged, lstPriAwakeVal2.SelectedIndexChanged, lstPriAwakeVal3.SelectedIndexChanged, lstSecStatVal2.SelectedIndexChanged, lstSecEleRefine.SelectedIndexChanged, lstSecAwakeVal1.SelectedIndexChanged, lstSecAwakeVal2.SelectedIndexChanged, lstSecAwakeVal3.SelectedIndexChanged, lstSuitStatVal2.SelectedIndexChanged, lstSuitEleRefine.SelectedIndexChanged, lstSuitAwakeVal1.SelectedIndexChanged, lstSuitAwakeVal2.SelectedIndexChanged, lstSuitAwakeVal3.SelectedIndexChanged, lstSuitSockVal1.SelectedIndexChanged, lstSuitSockVal2.SelectedIndexChanged, lstSuitSockVal3.SelectedIndexChanged, lstSuitSockVal4.SelectedIndexChanged, lstHelmStatVal2.SelectedIndexChanged, lstHatAwakeVal1.SelectedIndexChanged, lstHatAwakeVal2.SelectedIndexChanged, lstHatAwakeVal3.SelectedIndexChanged, lstGauntStatVal2.SelectedIndexChanged, lstGauntAwakeVal1.SelectedIndexChanged, lstGauntAwakeVal2.SelectedIndexChanged, lstGauntAwakeVal3.SelectedIndexChanged, lstBootStatVal2.SelectedIndexChanged, lstBootAwakeVal1.SelectedIndexChanged, lstBootAwakeVal2.SelectedIndexChanged, lstBootAwakeVal3.SelectedIndexChanged, lstCardTypePri0.SelectedIndexChanged, lstCardValPri0.SelectedIndexChanged, lstCardTypePri1.SelectedIndexChanged, lstCardValPri1.SelectedIndexChanged, lstCardTypePri2.SelectedIndexChanged, lstCardValPri2.SelectedIndexChanged, lstCardTypePri3.SelectedIndexChanged, lstCardValPri3.SelectedIndexChanged, lstCardTypePri4.SelectedIndexChanged, lstCardValPri4.SelectedIndexChanged, lstCardTypePri5.SelectedIndexChanged, lstCardValPri5.SelectedIndexChanged, lstCardTypePri6.SelectedIndexChanged, lstCardValPri6.SelectedIndexChanged, lstCardTypePri7.SelectedIndexChanged, lstCardValPri7.SelectedIndexChanged, lstCardTypePri8.SelectedIndexChanged, lstCardValPri8.SelectedIndexChanged, lstCardTypePri9.SelectedIndexChanged, lstCardValPri9.SelectedIndexChanged, lstCardTypeSec0.SelectedIndexChanged, lstCardValSec0.SelectedIndexChanged, lstCardTypeSec1.SelectedIndexChanged, lstCardValSec1.SelectedIndexChanged, lstCardTypeSec2.SelectedIndexChanged, lstCardValSec2.SelectedIndexChanged, lstCardTypeSec3.SelectedIndexChanged, lstCardValSec3.SelectedIndexChanged, lstCardTypeSec4.SelectedIndexChanged, lstCardValSec4.SelectedIndexChanged, lstCardTypeSec5.SelectedIndexChanged, lstCardValSec5.SelectedIndexChanged, lstCardTypeSec6.SelectedIndexChanged, lstCardValSec6.SelectedIndexChanged, lstCardTypeSec7.SelectedIndexChanged, lstCardValSec7.SelectedIndexChanged, lstCardTypeSec8.SelectedIndexChanged, lstCardValSec8.SelectedIndexChanged, lstCardTypeSec9.SelectedIndexChanged, lstCardValSec9.SelectedIndexChanged, lstCloakBlessVal.SelectedIndexChanged, lstSuitBlessVal.SelectedIndexChanged, lstSuitBlessVal0.SelectedIndexChanged, lstSuitBlessVal1.SelectedIndexChanged, lstSuitBlessVal2.SelectedIndexChanged
        ' These lists feed only sumEquipment's totals, so the handler just runs the character
        ' check under the lock.
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        If sender IsNot Nothing Then LOCK = True
        If sender IsNot Nothing Then runCharacterCheck() : LOCK = False
    End Sub
#End Region

End Class
