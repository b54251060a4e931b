''' <summary>
''' Hand items, armor and accessories, driven through their lists as a user would.
''' </summary>
Public Class ItemTests
    ''' <summary>
    ''' Gives the display text of every entry, so a whole list can be compared at once.
    ''' </summary>
    Private Shared Function Texts(ByVal lst As ComboBox) As String()
        Return lst.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray()
    End Function

    Private Shared Sub SetUp(ByVal f As frmSim, ByVal job As Integer, ByVal level As Integer, ByVal male As Boolean)
        ' The level index is level - 1, and gender index 1 is male.
        f.lstLevel.SelectedIndex = level - 1
        f.lstJob.SelectedIndex = job
        f.lstGender.SelectedIndex = If(male, 1, 0)
    End Sub

    Private Shared Function Totals(ByVal f As frmSim) As Integer()
        ' sumEquipment fills the array it is given: 74 slots, one per attribute id from 0 to 73.
        Dim bonuses(73) As Integer
        Sim.CallPrivate(f, "sumEquipment", bonuses)
        Return bonuses
    End Function

    <Fact>
    Public Sub ChoosingAWeaponShowsItsDescriptionAndOpensItsOptions()
        Using f = Sim.Open()
            SetUp(f, 1, 120, True)
            Pick(f.lstPriName, "203") ' 120 Sword: Ultimate Bloody Sword
            ' At refine 0 this weapon shows attack 1 ~ 2.
            Assert.Equal("Attack: 1 ~ 2" & vbNewLine, f.lblPriDesc.Text)
            ' This weapon opens ten socket types.
            Assert.Equal(10, f.lstPriSockType5.Items.Count)
            f.lstPriSockType1.SelectedIndex = 1
            Assert.Equal({"Topaz", "Ruby", "Sapphire", "Emerald", "Diamond"}, Texts(f.lstPriSockVal1))
            ' The socket offers five gems and selects the last one, Diamond, which shows STR +13
            ' on the Ultimate line.
            Assert.Equal("Diamond", f.lstPriSockVal1.Text)
            Assert.Contains("Ultimate: STR +13", f.lblPriDesc.Text)
            f.lstPriRefine.SelectedIndex = 10
            ' Refine index 10 raises the attack from 1 ~ 2 to 32 ~ 33.
            Assert.StartsWith("Attack: 32 ~ 33", f.lblPriDesc.Text)
            f.lstPriStatType1.SelectedIndex = 1
            Assert.Equal({"+1", "+2", "+3", "+4"}, Texts(f.lstPriStatVal1))
            ' Once the first stat type is chosen, the second type list offers only the empty
            ' entry, STA and DEX.
            Assert.Equal({"", "STA", "DEX"}, Texts(f.lstPriStatType2))
            f.lstPriEleType.SelectedIndex = 1
            ' Choosing an element sets its refine to +3 straight away.
            Assert.Equal("+3", f.lstPriEleRefine.Text)
            f.lstPriAwakeType1.SelectedIndex = 8
            ' Awakening index 8 starts at +5.
            Assert.Equal("+5", f.lstPriAwakeVal1.Text)

            ' A plain weapon starts afresh with its sockets closed.
            Pick(f.lstPriName, "201") ' 120 Sword: Hotter Sword
            Assert.Equal("Attack: 1 ~ 2" & vbNewLine, f.lblPriDesc.Text)
            ' A single item in the socket list means no socket can be chosen, and refine and
            ' awakening fall back to index 0.
            Assert.Equal(1, f.lstPriSockType1.Items.Count)
            Assert.Equal(0, f.lstPriRefine.SelectedIndex)
            Assert.Equal(0, f.lstPriAwakeType1.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub OffHandListFollowsTheJobAndThePrimarysHands()
        Using f = Sim.Open()
            SetUp(f, 5, 120, False) ' Blade
            Pick(f.lstPriName, "181") ' 60 Sword: Pre-Shyer Sword
            ' With a one-hand primary, Blade's off-hand list holds swords, axes and shields but no
            ' big swords.
            Dim blade = Texts(f.lstSecName)
            Assert.Contains("60 Sword: Pre-Shyer Sword", blade)
            Assert.Contains("120 Axe: Ultimate Vampire Axe", blade)
            Assert.Contains("60 Shield: Guardian Shield", blade)
            Assert.DoesNotContain("60 Big Sword: Bastard Sword", blade)
            Pick(f.lstSecName, "517")
            Assert.Equal(10, f.lstSecSockType1.Items.Count)
            ' This off-hand item has ten socket types and the same 1 ~ 2 attack at refine 0.
            Assert.Equal("Attack: 1 ~ 2" & vbNewLine, f.lblSecDesc.Text)

            f.lstJob.SelectedIndex = 6 ' Knight
            Pick(f.lstPriName, "519") ' 60 Big Sword: Bastard Sword
            ' With the big sword as primary, the Knight's off-hand list holds only the empty
            ' entry.
            Assert.Equal({""}, Texts(f.lstSecName))
            Pick(f.lstPriName, "181")
            ' Back on the one-hand sword, a Knight gets 12 off-hand entries, ending with the 120
            ' shield.
            Assert.Equal(12, f.lstSecName.Items.Count)
            Assert.Equal("120 Shield: Bloody Shield", Texts(f.lstSecName).Last())
        End Using
    End Sub

    <Fact>
    Public Sub ArmorShowsDescriptionsTheSetAndItsRefineEffects()
        Using f = Sim.Open()
            SetUp(f, 1, 60, True)
            Pick(f.lstSuitName, "613") ' 15: Petal Suit
            Assert.Equal("Defense: 1 ~ 2" & vbNewLine, f.lblSuitDesc.Text)
            ' The set label counts how many pieces of the worn set are on.
            Assert.Equal("Petal Set: 1 of 4 pieces", f.lblArmorSet.Text)
            Pick(f.lstHelmName, "601")
            Pick(f.lstGauntName, "625")
            Pick(f.lstBootName, "637")
            Assert.Equal("Petal Set: 4 of 4 pieces", f.lblArmorSet.Text)
            Assert.Equal("", f.lblSuitWarning.Text & f.lblArmorWarning.Text)
            f.lstSuitRefine.SelectedIndex = 5
            f.lstHelmRefine.SelectedIndex = 5
            f.lstGauntRefine.SelectedIndex = 5
            ' Set effects stay hidden while only three of the four pieces are at refine index 5.
            Assert.Equal("", f.lblSetEffects.Text)
            f.lstBootRefine.SelectedIndex = 5
            ' Refine index 5 takes the suit's defense from 1 ~ 2 to 12 ~ 13.
            Assert.Equal("Defense: 12 ~ 13" & vbNewLine, f.lblSuitDesc.Text)
            Assert.Equal("Set: HP + 5%, All Stats +1, Hit Rate +10%, Block +3%, Magic +5%", f.lblSetEffects.Text)
            Pick(f.lstHelmName, "585") ' 6: Dunkan Helmet
            Assert.Equal("Petal Set: 3 of 4 pieces", f.lblArmorSet.Text)
            ' Swapping the helmet for another set drops the count to 3, and the set effects go.
            Assert.Equal("", f.lblSetEffects.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RingsEarringsAndNecklaceShowTheirBonusByRefine()
        Using f = Sim.Open()
            f.lstRing1Name.SelectedIndex = 1
            f.lstRing1Refine.SelectedIndex = 12
            ' Ring 1 at refine 12 shows STR +15.
            Assert.Equal("STR +15" & vbCrLf, f.lblRing1Desc.Text)
            f.lstRing2Name.SelectedIndex = 6
            Assert.Equal("All Stats +3" & vbCrLf, f.lblRing2Desc.Text)
            f.lstEar1Name.SelectedIndex = 1
            f.lstEar1Refine.SelectedIndex = 10
            Assert.Equal("Attack +11" & vbCrLf, f.lblEar1Desc.Text)
            f.lstNecklaceName.SelectedIndex = 2
            f.lstNecklaceRefine.SelectedIndex = 20
            Assert.Equal("HP +40" & vbCrLf, f.lblNecklaceDesc.Text)
            Dim b = Totals(f)
            ' STR 18 is ring 1's 15 plus 3 from ring 2's all stats, which also puts 3 on ids 25,
            ' 11 and 13. Ids 28 and 1 come from the earring and the necklace.
            Assert.Equal({18, 3, 3, 3, 11, 40}, {b(4), b(25), b(11), b(13), b(28), b(1)})
            f.lstEar1Name.SelectedIndex = 0
            Assert.Equal("", f.lblEar1Desc.Text)
            ' Emptying the earring slot clears both its description and its Attack total.
            Assert.Equal(0, Totals(f)(28))
        End Using
    End Sub

    <Fact>
    Public Sub WrongChoicesShowTheirWarnings()
        Using f = Sim.Open()
            Pick(f.lstPriName, "38") ' 15 Sword: Bravery Sword, for a level-1 vagrant
            ' A new form is a level 1 vagrant, so a level 15 weapon warns.
            Assert.Equal("Warning: Weapon needs level 15." & vbCrLf, f.lblPriWarning.Text)

            SetUp(f, 6, 120, True)
            Pick(f.lstPriName, "48") ' 120 Staff: Ultimate Ancient Staff
            ' A staff doesn't fit job 6, and the warning goes once a fitting sword replaces it.
            Assert.Equal("Warning: Weapon is not for this job." & vbCrLf, f.lblPriWarning.Text)
            Pick(f.lstPriName, "203") ' a Mercenary's sword fits a Knight
            Assert.Equal("", f.lblPriWarning.Text)
            Pick(f.lstSuitName, "613")
            Assert.Equal("", f.lblSuitWarning.Text)

            ' Items come from lists rebuilt for the gender; only the code can leave one behind.
            Dim lockField = GetType(frmSim).GetField("LOCK", BindingFlags.NonPublic Or BindingFlags.Instance)
            lockField.SetValue(f, True)
            f.lstGender.SelectedIndex = 0
            ' hidHands set to "2" makes the off-hand "1652" warn, as the last line of its label,
            ' that the weapon needs both hands.
            Sim.GetField(f, "hidHands").Value = "2"
            Pick(f.lstSecName, "1652")
            Sim.CallPrivate(f, "checkSuit")
            ' checkSuit is run directly so the suit left behind under LOCK is tested against the
            ' new gender.
            Assert.Equal("Warning: Suit is for the other gender." & vbCrLf, f.lblSuitWarning.Text)
            Assert.EndsWith("Warning: The weapon needs both hands." & vbCrLf, f.lblSecWarning.Text)
        End Using
    End Sub

    ''' <summary>
    ''' What an item is, read off its list entry, its value's block and its family.
    ''' </summary>
    <Fact>
    Public Sub ItemDataComesFromTheListEntries()
        Using f = Sim.Open()
            SetUp(f, 6, 120, True)
            ' getEquipItem's result is read late-bound, field by field.
            Dim item = Function(id As Integer) Sim.CallPrivate(f, "getEquipItem", id)
            ' name, type, hands, level, job, gender, rare
            Dim describe = Function(id As Integer) String.Join(" ", item(id).name, item(id).type, item(id).hands, item(id).level, item(id).job, item(id).gender, item(id).rare)
            ' The Slayer reads as type 3, two hands, level 120, job 6, no gender and rare.
            Assert.Equal("Ultimate Bloody Slayer 3 2 120 6 0 1", describe(541))
            Assert.Equal("Ultimate Ancient Two-hand Sword 3 2 120 6 0 1", describe(46)) ' every job's list
            Assert.Equal("Heart Stone 1 1 1 0 0 0", describe(26))
            ' Helmet 833 carries gender 1 and level 59.
            Assert.Equal("Keimay Helmet 11 1 59 6 1 0", describe(833))
            Assert.Equal("Shiny Glasses 15 1 1 0 0 0", describe(118)) ' a mask: no range line
            ' getEquipItemInfo with 0 gives an empty string for this mask.
            Assert.Equal("", Sim.CallPrivate(f, "getEquipItemInfo", item(118), 0))
            ' Id 0 gives Nothing.
            Assert.Null(item(0))
            Assert.Null(item(251)) ' a staff: not in a Knight's lists
        End Using
    End Sub

    ''' <summary>
    ''' Statting, awakenings (their own codes), blessings, cards and sockets as attribute ids,
    ''' counted only while their slot holds an item.
    ''' </summary>
    <Fact>
    Public Sub EquipmentOptionsAddToTheTotals()
        Using f = Sim.Open()
            SetUp(f, 1, 120, True)
            Pick(f.lstPriName, "203")
            f.lstPriStatType1.SelectedIndex = 1
            f.lstPriStatVal1.SelectedIndex = 2
            ' At times 20 storage, the 20 in the totals is a 1% attack speed awakening.
            f.lstPriAwakeType1.SelectedIndex = 11 ' Attack Speed, stored times 20
            f.lstPriSockType1.SelectedIndex = 1
            f.lstPriSockType2.SelectedIndex = 1
            f.lstCardTypePri0.SelectedIndex = 1 ' Fire, grade A
            f.lstCardValPri0.SelectedIndex = 4
            f.lstSuitBlessType.SelectedIndex = 8 ' Attack
            Dim b = Totals(f)
            ' STR sums the statting's +3 with 25 more, the card puts 4 on id 31, and the suit
            ' blessing puts 5 Attack on id 28.
            Assert.Equal({3 + 25, 20, 4, 5}, {b(4), b(12), b(31), b(28)})
            Pick(f.lstPriName, "0")
            b = Totals(f)
            ' With the primary emptied, its statting, awakening, sockets and card drop to 0, while
            ' the suit blessing's 5 stays.
            Assert.Equal({0, 0, 0, 5}, {b(4), b(12), b(31), b(28)})
        End Using
    End Sub
End Class
