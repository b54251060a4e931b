''' <summary>
''' The Buffs &amp; Pet tab and the Limited tab: buff rows, buff buttons, the pet and the consumables.
''' </summary>
Public Class BuffPetTests
    ''' <summary>
    ''' Reads the Value of the selected ListItem rather than its display text, so picks can be
    ''' compared by id.
    ''' </summary>
    Private Shared Function Value(ByVal lst As ComboBox) As String
        Return DirectCast(lst.SelectedItem, frmSim.ListItem).Value
    End Function

    ''' <summary>
    ''' addUpBonuses returns the totals indexed by attribute id. There are 74 slots, as the all-zero
    ''' check after clearing shows, and Totals(f)(12) is the attack speed total.
    ''' </summary>
    Private Shared Function Totals(ByVal f As frmSim) As Integer()
        Return DirectCast(Sim.CallPrivate(f, "addUpBonuses", False, ""), Integer())
    End Function

    Private Shared Function Text(ByVal f As frmSim, ByVal id As Integer, ByVal v As Integer) As String
        Return DirectCast(Sim.CallPrivate(f, "getAttributeText", id, v), String)
    End Function

    <Fact>
    Public Sub ChoosingABuffFillsItsLevelsAndShowsItsEffect()
        Using f = Sim.Open()
            Pick(f.lstBuff1, "-25") ' *Haste: 20 levels, attack speed 500 (25%) at the top
            Assert.Equal(20, f.lstBuffLv1.Items.Count)
            ' Picking a buff selects its top level.
            Assert.Equal("20", Value(f.lstBuffLv1))
            Assert.Equal(Text(f, 12, 500), f.lblBuff1.Text)
            Assert.Equal(500, Totals(f)(12))
            ' Level 1 gives 100, so both the description and the total follow the chosen level,
            ' not only the buff.
            f.lstBuffLv1.SelectedIndex = 0
            Assert.Equal(Text(f, 12, 100), f.lblBuff1.Text)
            Assert.Equal(100, Totals(f)(12))
            Pick(f.lstBuff1, "-29") ' *Spirit Fortune lists 10 levels
            Assert.Equal(10, f.lstBuffLv1.Items.Count)
            ' The empty choice "0" leaves a single level item and removes the buff's bonus.
            Pick(f.lstBuff1, "0")
            Assert.Equal(1, f.lstBuffLv1.Items.Count)
            Assert.Equal("", f.lblBuff1.Text)
            Assert.Equal(0, Totals(f)(12))
        End Using
    End Sub

    <Fact>
    Public Sub ABuffTheJobCannotUseOrTwoOfTheSameShowTheWarning()
        Using f = Sim.Open()
            Pick(f.lstJob, "3") ' Assist: its own Haste and the starred one are the same buff
            Pick(f.lstBuff1, "25")
            Assert.Equal("", f.lblBuffWarning.Text)
            ' The starred "-25" and the job's "25" are the same buff, so two rows holding it warn
            ' of stacking but not of a job mismatch.
            Pick(f.lstBuff2, "-25")
            Assert.Contains("buff stacking", f.lblBuffWarning.Text)
            Assert.DoesNotContain("cannot use", f.lblBuffWarning.Text)
            Pick(f.lstBuff2, "0")
            Assert.Equal("", f.lblBuffWarning.Text)
            ' A loaded code holds LOCK while it sets the job, so the rows keep the Assist's Haste.
            f.GetType().GetField("LOCK", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, True)
            Pick(f.lstJob, "1")
            ' checkBuffs is run directly to test the rows kept under LOCK against job 1.
            Sim.CallPrivate(f, "checkBuffs")
            Assert.Contains("cannot use", f.lblBuffWarning.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachBuffButtonFillsItsSetAndClearAllEmptiesTheRows()
        Using f = Sim.Open()
            Dim rows() As ComboBox = {f.lstBuff1, f.lstBuff2, f.lstBuff3, f.lstBuff4, f.lstBuff5, f.lstBuff6, f.lstBuff7, f.lstBuff8, f.lstBuff9, f.lstBuff10, f.lstBuff11, f.lstBuff12, f.lstBuff13, f.lstBuff14}
            Dim levels() As ComboBox = {f.lstBuffLv1, f.lstBuffLv2, f.lstBuffLv3, f.lstBuffLv4, f.lstBuffLv5, f.lstBuffLv6, f.lstBuffLv7, f.lstBuffLv8, f.lstBuffLv9, f.lstBuffLv10, f.lstBuffLv11, f.lstBuffLv12, f.lstBuffLv13, f.lstBuffLv14}
            Pick(f.lstBuff1, "-16") ' *Heap Up at level 1 is raised, not repeated
            f.lstBuffLv1.SelectedIndex = 0
            ' The Assist button fills rows 1 to 9 in a fixed order and leaves row 10 empty. The
            ' Heap Up already in row 1 stays there, raised to its top level, instead of appearing
            ' twice.
            Sim.CallPrivate(f, "cmdBuffAss_Click", f.cmdBuffAss, EventArgs.Empty)
            Assert.Equal({"-16", "-14", "-22", "-19", "-25", "-23", "-17", "-20", "-24", "0"}, rows.Take(10).Select(AddressOf Value))
            ' Each filled row sits on its last level, and each of these buffs lists 20 levels.
            Assert.True(levels.Take(9).All(Function(l) l.SelectedIndex = l.Items.Count - 1 AndAlso l.Items.Count = 20))
            Sim.CallPrivate(f, "cmdBuffPang_Click", f.cmdBuffPang, EventArgs.Empty)
            Assert.Equal("0", Value(f.lstBuff10))
            Sim.CallPrivate(f, "cmdBuffRM_Click", f.cmdBuffRM, EventArgs.Empty)
            ' The RM button fills rows 10 to 13 and leaves row 14 empty. Row 13 holds "-29", which
            ' tops out at 10, the ten levels seen in the first test.
            Assert.Equal({"-27", "-28", "-29", "-31", "0"}, rows.Skip(9).Select(AddressOf Value))
            Assert.Equal("10", Value(f.lstBuffLv13))
            Assert.Equal("", f.lblBuffWarning.Text)
            Sim.CallPrivate(f, "btnClearBuffs_Click", f.btnClearBuffs, EventArgs.Empty)
            Assert.True(rows.All(Function(r) Value(r) = "0"))
            Assert.True(levels.All(Function(l) l.Items.Count = 1))
            ' New Integer(73) {} is 74 zeros, so clearing the rows also removes every buff bonus.
            Assert.Equal(New Integer(73) {}, Totals(f))
        End Using
    End Sub

    <Fact>
    Public Sub OptimizeRaisesEveryChosenBuffToItsTopLevel()
        Using f = Sim.Open()
            Pick(f.lstBuff1, "-27")
            ' Both rows are left below their top levels before Optimize runs.
            f.lstBuffLv1.SelectedIndex = 2
            Pick(f.lstBuff2, "-19")
            f.lstBuffLv2.SelectedIndex = 0
            ' Optimize raises each chosen row to its last level (10 for "-27", 20 for "-19") and
            ' leaves the empty third row at "0".
            Sim.CallPrivate(f, "btnOptimizeBuffs_Click", f.btnOptimizeBuffs, EventArgs.Empty)
            Assert.Equal("10", Value(f.lstBuffLv1))
            Assert.Equal("20", Value(f.lstBuffLv2))
            Assert.Equal("0", Value(f.lstBuffLv3))
        End Using
    End Sub

    <Fact>
    Public Sub APetAndItsRanksShowItsBonusAndTheExpFieldGivesTimeAndFeed()
        Using f = Sim.Open()
            Pick(f.lstPetName, "1") ' Lion: STR by the sum of its rank levels
            Assert.Equal(Text(f, 4, 1), f.lblPetDesc.Text)
            Pick(f.lstPetC, "3")
            Pick(f.lstPetB, "2")
            ' The base 1 plus C at 3 plus B at 2 gives STR 6, and the same 6 reaches the totals.
            Assert.Equal(Text(f, 4, 6), f.lblPetDesc.Text)
            Assert.Equal(6, Totals(f)(4))
            f.txtPetExp.Text = "40"
            ' Typing exp recomputes the time and feed labels, and both begin with a space.
            Assert.Equal(" 18h  16min", f.lblPetLevelTime.Text)
            Assert.Equal(" 32903 Feed", f.lblPetLevelFeed.Text)
            Pick(f.lstPetB, "0") ' rank C again: a faster rate
            ' For the same 40 exp the time drops from 18 hours to 9.
            Assert.StartsWith(" 9h ", f.lblPetLevelTime.Text)
            Pick(f.lstPetName, "0")
            Assert.Equal("", f.lblPetDesc.Text)
            ' With no pet chosen the description is empty, the time reads "-" and the STR bonus
            ' goes.
            Assert.Equal("-", f.lblPetLevelTime.Text)
            Assert.Equal(0, Totals(f)(4))
        End Using
    End Sub

    <Fact>
    Public Sub PetAndLootPetAwakeningsAddTheirAttributes()
        Using f = Sim.Open()
            Pick(f.lstPetName, "7") ' Unicorn: Defense
            Pick(f.lstPetAwakenType2, "11") ' attack speed, stored x20
            ' Attack speed offers twenty awakening values.
            Assert.Equal(20, f.lstPetAwakenVal2.Items.Count)
            Pick(f.lstPetAwakenVal2, "100")
            ' The pet's own bonus comes first, then its awakening, one per line.
            Assert.Equal(Text(f, 3, 1) & vbCrLf & Text(f, 12, 100), f.lblPetDesc.Text)
            Pick(f.lstCSPetAwakenType1, "1") ' STR
            Pick(f.lstCSPetAwakenVal1, "7")
            Dim t = Totals(f)
            ' The loot pet awakening adds on top: Defense 1 (id 3), attack speed 100 (id 12) and
            ' STR 7 (id 4) all reach the totals.
            Assert.Equal({1, 100, 7}, {t(3), t(12), t(4)})
            Pick(f.lstPetAwakenType1, "13") ' casting speed
            ' Casting speed's value list has no "0" entry, so a value is selected at once, and its
            ' 1 lands on id 27.
            Assert.Equal(-1, f.lstPetAwakenVal1.Items.Cast(Of frmSim.ListItem).ToList().FindIndex(Function(i) i.Value = "0"))
            Assert.Equal(1, Totals(f)(27))
            ' Rebuilding the first awakening leaves the second one's value alone.
            Assert.Equal("100", Value(f.lstPetAwakenVal2))
        End Using
    End Sub

    <Fact>
    Public Sub TickingAConsumableChangesTheTotalsAndClearsItsPartner()
        Using f = Sim.Open()
            f.chkMedSTR.Checked = True
            Assert.Equal(3, Totals(f)(4))
            f.chkSMedSTR.Checked = True
            ' The stronger STR medicine unticks the weaker one, so STR becomes 7 instead of 3 + 7
            ' = 10.
            Assert.False(f.chkMedSTR.Checked)
            Assert.Equal(7, Totals(f)(4))
            f.chkSugar.Checked = True
            f.chkLord.Checked = True
            f.chkYellowCC.Checked = True
            Dim t = Totals(f)
            ' STR goes from 7 to 12, ids 25, 11 and 13 gain 5 each, and id 1 reaches 999.
            Assert.Equal({12, 5, 5, 5, 999, 10, 10, 20, 100}, {t(4), t(25), t(11), t(13), t(1), t(16), t(17), t(2), t(12)})
            f.chkLord.Checked = False
            ' Unticking Lord alone takes id 1 back to 0.
            Assert.Equal(0, Totals(f)(1))
        End Using
    End Sub

    <Fact>
    Public Sub EveryLimitedBoxButTheLevelingOnesCountsInTheTotals()
        Using f = Sim.Open()
            ' These six boxes are skipped because toggling them leaves the totals unchanged.
            Dim leveling() As String = {"chkTicket", "chkAmp1", "chkAmp2", "chkAmp3", "chkLinkAttack", "chkExpand"}
            For Each box As CheckBox In f.tabLimited.Controls.OfType(Of CheckBox)()
                If leveling.Contains(box.Name) Then Continue For
                Dim before = Totals(f)
                ' Each box stays flipped, so later boxes are measured on top of earlier ones, and
                ' box.Name labels any failure.
                box.Checked = Not box.Checked
                Assert.False(before.SequenceEqual(Totals(f)), box.Name)
            Next
        End Using
    End Sub
End Class
