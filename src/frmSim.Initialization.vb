Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region " Initialization"
    ''' <summary>
    ''' LOCK is set before InitializeComponent: the designer's settings raise events (txtPetExp's
    ''' text, chkTicket's check) before any list is filled. The Load handler releases it.
    ''' </summary>
    Public Sub New()
        LOCK = True
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills every list the code reads with ListItems before any handler runs, then builds the
    ''' job's lists, the buff rows and the character list, which loads "Start a new character!".
    ''' LOCK is held throughout, so the events that filling raises return at once.
    ''' </summary>
    Private Sub frmSim_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LOCK is set again on entry even though the constructor already set it, so every handler
        ' raised by the fills below sees it held. It is cleared only on the last statement, after
        ' runCharacterCheck has run.
        LOCK = True

        ' These six fields are plain ListItems that hold stored values; they are not controls.
        ' Job, hero and gender start at "-1", a value fillList never produces because it numbers
        ' from "0". So the first buildJobStuff call below always finds a difference and takes its
        ' full rebuild: stored "-1" against Vagrant "0" and Female "0".
        hidJob = New ListItem("", "-1")
        hidHero = New ListItem("", "-1")
        hidGender = New ListItem("", "-1")
        ' The three hand fields start at "0", the same value buildJobStuff writes back to them on
        ' every full rebuild.
        hidHands = New ListItem("", "0")
        hidHandSocks1 = New ListItem("", "0")
        hidHandSocks2 = New ListItem("", "0")

        lstLevel.Items.Clear()
        ' There are 121 levels, each valued by its own number, so a level's index is its value
        ' minus one. Index 0 is level 1 and index 120 is level 121.
        For a As Integer = 1 To 121
            lstLevel.Items.Add(New ListItem(a.ToString, a.ToString))
        Next
        lstLevel.SelectedIndex = 0
        ' fillList values follow the argument order, so Vagrant is "0", Mercenary "1" and Jester
        ' "12". These are exactly the codes the Select Case in buildJobStuff turns into item
        ' flags, so reordering these texts would give jobs the wrong items. Female gets "0" and
        ' Male "1", and only "1" takes the male armor branch there. Hero becomes Normal "0",
        ' Master "1" and Hero "2".
        fillList(lstJob, "Vagrant", "Mercenary", "Magician", "Assist", "Acrobat", "Blade", "Knight", "Elementor", "Psykeeper", "Ringmaster", "Billposter", "Ranger", "Jester")
        fillList(lstHero, "Normal", "Master", "Hero")
        fillList(lstGender, "Female", "Male")
        ' A stat list's value is 15 + index; 328 is the most one stat can reach (a hero with the
        ' other three at 15).
        For Each lstStat As ComboBox In New ComboBox() {lstSTR, lstSTA, lstDEX, lstINT}
            lstStat.Items.Clear()
            For a As Integer = 15 To 328
                lstStat.Items.Add(New ListItem(a.ToString, a.ToString))
            Next
            lstStat.SelectedIndex = 0
        Next

        ' The eight refine lists share one range of eleven entries in which the index equals the
        ' value. The blank at index 0 stands for no refine and has value "0", and "+7" sits at
        ' index 7 with value "7".
        For Each lstRefine As ComboBox In New ComboBox() {lstPriRefine, lstSecRefine, lstSuitRefine, lstHelmRefine, lstGauntRefine, lstBootRefine, lstEar1Refine, lstEar2Refine}
            lstRefine.Items.Clear()
            lstRefine.Items.Add(New ListItem("", "0"))
            For a As Integer = 1 To 10
                lstRefine.Items.Add(New ListItem("+" & a.ToString, a.ToString))
            Next
            lstRefine.SelectedIndex = 0
        Next
        ' The necklace list uses the same layout over twice the range: 21 entries from 0 to 20, so
        ' "+20" is index 20.
        lstNecklaceRefine.Items.Clear()
        lstNecklaceRefine.Items.Add(New ListItem("", "0"))
        For a As Integer = 1 To 20
            lstNecklaceRefine.Items.Add(New ListItem("+" & a.ToString, a.ToString))
        Next
        lstNecklaceRefine.SelectedIndex = 0

        ' fillStatting runs fillList on the first type list only, then hands all four lists to
        ' setStatValues with 1 as the first argument. The second type list and both value lists
        ' are not filled by fillList here.
        fillStatting(lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2)
        fillStatting(lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2)
        fillStatting(lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2)
        fillStatting(lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2)
        fillStatting(lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2)
        fillStatting(lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2)

        ' Each element type list is filled before setElementValues reads it. Filling selects the
        ' blank entry (index 0, value "0"), so the paired refine list is set up for no element.
        fillList(lstPriEleType, "", "Fire", "Water", "Electric", "Wind", "Land")
        setElementValues(lstPriEleType, lstPriEleRefine)
        fillList(lstSecEleType, "", "Fire", "Water", "Electric", "Wind", "Land")
        setElementValues(lstSecEleType, lstSecEleRefine)
        fillList(lstSuitEleType, "", "Fire", "Water", "Electric", "Wind", "Land")
        setElementValues(lstSuitEleType, lstSuitEleRefine)

        ' Awakening and blessing types are their own codes 0..14, which setAwakeValues and
        ' setBlessValues turn into value ranges.
        Dim awakeTypes() As ComboBox = {lstPriAwakeType1, lstPriAwakeType2, lstPriAwakeType3, lstSecAwakeType1, lstSecAwakeType2, lstSecAwakeType3, lstSuitAwakeType1, lstSuitAwakeType2, lstSuitAwakeType3, lstHatAwakeType1, lstHatAwakeType2, lstHatAwakeType3, lstGauntAwakeType1, lstGauntAwakeType2, lstGauntAwakeType3, lstBootAwakeType1, lstBootAwakeType2, lstBootAwakeType3, lstPetAwakenType1, lstPetAwakenType2, lstPetAwakenType3}
        Dim awakeVals() As ComboBox = {lstPriAwakeVal1, lstPriAwakeVal2, lstPriAwakeVal3, lstSecAwakeVal1, lstSecAwakeVal2, lstSecAwakeVal3, lstSuitAwakeVal1, lstSuitAwakeVal2, lstSuitAwakeVal3, lstHatAwakeVal1, lstHatAwakeVal2, lstHatAwakeVal3, lstGauntAwakeVal1, lstGauntAwakeVal2, lstGauntAwakeVal3, lstBootAwakeVal1, lstBootAwakeVal2, lstBootAwakeVal3, lstPetAwakenVal1, lstPetAwakenVal2, lstPetAwakenVal3}
        ' The loop pairs the two arrays by position, so awakeTypes(a) always drives awakeVals(a),
        ' and both arrays must keep the same length and order. There are 21 pairs, three per item;
        ' for example, a = 18 pairs lstPetAwakenType1 with lstPetAwakenVal1.
        For a As Integer = 0 To awakeTypes.Length - 1
            fillAwakeTypes(awakeTypes(a))
            setAwakeValues(awakeTypes(a), awakeVals(a))
        Next
        ' These eight pairs get the same fifteen awakening texts but go through setBlessValues in
        ' place of setAwakeValues. Pairing by position works as in the loop above.
        Dim blessTypes() As ComboBox = {lstCloakBlessType, lstSuitBlessType, lstSuitBlessType0, lstSuitBlessType1, lstSuitBlessType2, lstCSPetAwakenType1, lstCSPetAwakenType2, lstCSPetAwakenType3}
        Dim blessVals() As ComboBox = {lstCloakBlessVal, lstSuitBlessVal, lstSuitBlessVal0, lstSuitBlessVal1, lstSuitBlessVal2, lstCSPetAwakenVal1, lstCSPetAwakenVal2, lstCSPetAwakenVal3}
        For a As Integer = 0 To blessTypes.Length - 1
            fillAwakeTypes(blessTypes(a))
            setBlessValues(blessTypes(a), blessVals(a))
        Next

        ' Weapon sockets stay closed until an Ultimate weapon opens them (setWeaponSockets).
        Dim sockTypes() As ComboBox = {lstPriSockType1, lstPriSockType2, lstPriSockType3, lstPriSockType4, lstPriSockType5, lstSecSockType1, lstSecSockType2, lstSecSockType3, lstSecSockType4, lstSecSockType5}
        Dim sockVals() As ComboBox = {lstPriSockVal1, lstPriSockVal2, lstPriSockVal3, lstPriSockVal4, lstPriSockVal5, lstSecSockVal1, lstSecSockVal2, lstSecSockVal3, lstSecSockVal4, lstSecSockVal5}
        ' There are ten socket pairs: positions 0 to 4 belong to the primary weapon and 5 to 9 to
        ' the secondary. Each type list passes through emptyWeaponSocket before selectSocketType
        ' reads it together with its value list.
        For a As Integer = 0 To sockTypes.Length - 1
            emptyWeaponSocket(sockTypes(a))
            selectSocketType(sockTypes(a), sockVals(a))
        Next
        ' The suit socket types carry the four stat names plus "All", valued 0 to 5. Each one is
        ' filled before setSuitSocket reads it.
        fillList(lstSuitSockType1, "", "STR", "STA", "DEX", "INT", "All")
        setSuitSocket(lstSuitSockType1, lstSuitSockVal1)
        fillList(lstSuitSockType2, "", "STR", "STA", "DEX", "INT", "All")
        setSuitSocket(lstSuitSockType2, lstSuitSockVal2)
        fillList(lstSuitSockType3, "", "STR", "STA", "DEX", "INT", "All")
        setSuitSocket(lstSuitSockType3, lstSuitSockVal3)
        fillList(lstSuitSockType4, "", "STR", "STA", "DEX", "INT", "All")
        setSuitSocket(lstSuitSockType4, lstSuitSockVal4)
        ' These 40 card lists are not filled anywhere in this method, so they must already hold
        ' items when Load runs. Setting SelectedIndex to 0 on an empty ComboBox throws
        ' ArgumentOutOfRangeException.
        For Each lstCard As ComboBox In New ComboBox() {lstCardTypePri0, lstCardTypePri1, lstCardTypePri2, lstCardTypePri3, lstCardTypePri4, lstCardTypePri5, lstCardTypePri6, lstCardTypePri7, lstCardTypePri8, lstCardTypePri9, lstCardTypeSec0, lstCardTypeSec1, lstCardTypeSec2, lstCardTypeSec3, lstCardTypeSec4, lstCardTypeSec5, lstCardTypeSec6, lstCardTypeSec7, lstCardTypeSec8, lstCardTypeSec9, lstCardValPri0, lstCardValPri1, lstCardValPri2, lstCardValPri3, lstCardValPri4, lstCardValPri5, lstCardValPri6, lstCardValPri7, lstCardValPri8, lstCardValPri9, lstCardValSec0, lstCardValSec1, lstCardValSec2, lstCardValSec3, lstCardValSec4, lstCardValSec5, lstCardValSec6, lstCardValSec7, lstCardValSec8, lstCardValSec9}
            lstCard.SelectedIndex = 0
        Next

        ' The ring names take values 0 to 7, so "All Stats Ring II +1" is "7", and each ring list
        ' is on its blank entry when setRing is called. The earring and necklace lists below get
        ' no paired call.
        fillList(lstRing1Name, "", "STR Ring", "STA Ring", "DEX Ring", "INT Ring", "All Stats Ring +1", "All Stats Ring +3", "All Stats Ring II +1")
        setRing(lstRing1Name, lstRing1Refine, lblRing1Desc)
        fillList(lstRing2Name, "", "STR Ring", "STA Ring", "DEX Ring", "INT Ring", "All Stats Ring +1", "All Stats Ring +3", "All Stats Ring II +1")
        setRing(lstRing2Name, lstRing2Refine, lblRing2Desc)
        fillList(lstEar1Name, "", "Attack Earring", "Defense Earring", "HP Earring", "Critical Earring", "MP Earring", "Hit Rate Earring")
        fillList(lstEar2Name, "", "Attack Earring", "Defense Earring", "HP Earring", "Critical Earring", "MP Earring", "Hit Rate Earring")
        fillList(lstNecklaceName, "", "Magic Necklace", "HP Necklace", "Defense Necklace", "Hit Rate Necklace")

        fillList(lstPetName, "", "Lion", "Rabbit", "Fox", "Tiger", "Dragon", "Griffin", "Unicorn")
        ' The handler is called directly with Nothing for both sender and e. It runs once for the
        ' blank pet just selected and can read neither argument.
        lstPetName_SelectedIndexChanged(Nothing, Nothing)

        fillList(lstMobType, "All Monsters", "Regular Monsters", "Lords")
        ' With the blank first, the real sorts get values "1" to "5". Removing the blank leaves
        ' them at indices 0 to 4 but keeps those values, so a sort's value is its index plus one.
        ' The removal also takes away the entry fillList had selected, which is why the next
        ' statement selects again.
        fillList(lstSort, "", "Sort by Exp/Hour", "Sort by Danger", "Sort by Damage/Sec", "Sort by Sec/Kill", "Sort by Level")
        lstSort.Items.RemoveAt(0)
        lstSort.SelectedIndex = 0
        lstMobDanger.Items.Clear()
        ' Each threshold's value is the bare number; for example, "Danger < 150%" carries "150".
        ' "Any Danger" uses 100000, which is above every listed threshold. Index 3 selects "Danger
        ' < 100%".
        For Each danger As String In New String() {"25", "50", "75", "100", "150", "200", "500"}
            lstMobDanger.Items.Add(New ListItem("Danger < " & danger & "%", danger))
        Next
        lstMobDanger.Items.Add(New ListItem("Any Danger", "100000"))
        lstMobDanger.SelectedIndex = 3

        ' One Manual Bonus row per attribute id, laid out in two columns like the lblBonus and
        ' txtBonus templates, which only serve as patterns.
        ReDim bonusLabel(MAX_ATR)
        ' Both arrays get MAX_ATR + 1 slots. Index 0 is never assigned, because the rows run from
        ' 1.
        ReDim bonusText(MAX_ATR)
        lblBonus.Visible = False
        txtBonus.Visible = False
        For a As Integer = 1 To MAX_ATR
            bonusLabel(a) = New Label()
            bonusLabel(a).AutoSize = lblBonus.AutoSize
            bonusLabel(a).Font = lblBonus.Font
            ' Rows fill 37 per column. The column, (a - 1) \ 37, moves 280 px right, and the row,
            ' (a - 1) Mod 37, moves 16 px down from y 32. For a = 37 that gives column 0 at y 608,
            ' and a = 38 starts column 1 back at y 32.
            bonusLabel(a).Location = New Point(lblBonus.Left + ((a - 1) \ 37) * 280, 32 + ((a - 1) Mod 37) * 16)
            bonusLabel(a).Text = getAttributeText(a, 0)
            bonusText(a) = New TextBox()
            bonusText(a).Font = txtBonus.Font
            bonusText(a).Size = New Size(75, txtBonus.Height)
            ' Each box sits 200 px right of its label and 2 px higher, and is 75 px wide with the
            ' template's height. All the boxes share one TextChanged handler.
            bonusText(a).Location = New Point(bonusLabel(a).Left + 200, bonusLabel(a).Top - 2)
            AddHandler bonusText(a).TextChanged, AddressOf txtBonus_TextChanged
            tabManBonus.Controls.Add(bonusLabel(a))
            tabManBonus.Controls.Add(bonusText(a))
        Next

        ' hidJob still holds "-1" here, so buildJobStuff takes its full rebuild. It fills every
        ' item list for the selected job and gender, resets the item options and builds the
        ' skills.
        buildJobStuff()
        fillAllBuffs()
        checkBuffs()
        updateCharList()

        runCharacterCheck()
        ' LOCK is released only after runCharacterCheck, so no event raised anywhere above ran
        ' past the lock.
        LOCK = False
    End Sub

    ''' <summary>
    ''' Replaces a list's items with the given texts, valued by position from 0, and selects the
    ''' first.
    ''' </summary>
    Private Sub fillList(ByRef lst As ComboBox, ByVal ParamArray texts() As String)
        lst.Items.Clear()
        For a As Integer = 0 To texts.Length - 1
            lst.Items.Add(New ListItem(texts(a), a.ToString))
        Next
        lst.SelectedIndex = 0
    End Sub

    Private Sub fillStatting(ByRef statType1 As ComboBox, ByRef statVal1 As ComboBox, ByRef statType2 As ComboBox, ByRef statVal2 As ComboBox)
        fillList(statType1, "", "STR", "STA", "DEX", "INT")
        setStatValues(1, statType1, statVal1, statType2, statVal2)
    End Sub

    Private Sub fillAwakeTypes(ByRef lstType As ComboBox)
        fillList(lstType, "", "STR", "STA", "DEX", "INT", "HP", "MP", "FP", "Attack", "Defense", "Critical Rate", "Attack Speed", "Hit Rate", "Casting Speed", "Critical Damage")
    End Sub
#End Region

End Class
