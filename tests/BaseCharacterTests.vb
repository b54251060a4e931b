''' <summary>
''' Drives the simulator form through its job, hero, level, stat and skill controls and checks the
''' warning labels and the skill and buff lists that each choice rebuilds. Each test opens its own
''' form with Sim.Open and disposes of it, so nothing carries over between tests. Sim.CallPrivate
''' reaches the private click handlers and the text builder by reflection. Within a test the order
''' matters, because each assertion reads the lists as the previous change left them.
''' </summary>
Public Class BaseCharacterTests
    <Fact>
    Public Sub ChoosingJobLevelHeroAndStatsWarnsAndRebuildsTheJobsLists()
        Using f = Sim.Open()
            ' A new vagrant has only the vagrant skills.
            Assert.True(f.lstSkillV1.Enabled)
            ' Skill lists are indexed by level, so item 10 reads "10: ..."; the max button test
            ' raises the vagrant lists to this same index.
            Assert.Equal("10: Clean Hit", f.lstSkillV1.Items(10).ToString())
            Assert.False(f.lstSkillF1.Enabled)
            ' The count is taken before the job changes, so the next check shows that the primary
            ' weapon list grew without tying it to an exact size.
            Dim vagrantItems = f.lstPriName.Items.Count

            ' The job is chosen while the level is still 1, so the stat label warns that the two
            ' don't fit.
            f.lstJob.SelectedIndex = 5 ' Blade
            Assert.Contains("Level does not match job choice.", f.lblStatWarning.Text)
            Assert.True(f.lstPriName.Items.Count > vagrantItems)
            Assert.Equal("20: Keenwheel", f.lstSkillF1.Items(20).ToString())
            Assert.Equal("10: Armor Penetrate", f.lstSkillS1.Items(10).ToString())
            Assert.True(f.lstSkillS1.Enabled AndAlso f.lstSkillS11.Enabled)
            ' Only this job's lists open; F3, S3, S12 and the hero lists stay closed until a hero
            ' level is set.
            Assert.False(f.lstSkillF3.Enabled OrElse f.lstSkillS3.Enabled OrElse f.lstSkillS12.Enabled OrElse f.lstSkillE1.Enabled)
            Assert.Contains("Berserk", f.lstBuff1.Items.Cast(Of Object).Select(Function(i) i.ToString()))

            ' Picking a hero while still at level 1 adds a warning naming level 121.
            f.lstHero.SelectedIndex = 2
            Assert.Contains("Heroes are level 121.", f.lblStatWarning.Text)
            ' Index 120 is level 121, since the list starts at level 1. After this the label holds
            ' only the count of unspent points.
            f.lstLevel.SelectedIndex = 120
            Assert.Equal("You have 313 stat points left over." & vbCrLf, f.lblStatWarning.Text)
            Assert.Equal("5: Special One-handed Mastery", f.lstSkillE1.Items(5).ToString())
            Assert.Equal("5: Ultimate Defense", f.lstSkillE2.Items(5).ToString())
            Assert.Contains("Ultimate Defense", f.lstBuff1.Items.Cast(Of Object).Select(Function(i) i.ToString()))

            ' The STR index is the number of points, so 313 spends them all and clears the label.
            ' One DEX point more gives 313 + 1 - 313 = 1 too many.
            f.lstSTR.SelectedIndex = 313
            Assert.Equal("", f.lblStatWarning.Text)
            f.lstDEX.SelectedIndex = 1
            Assert.Equal("You used 1 stat points too many." & vbCrLf, f.lblStatWarning.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MaxButtonsRaiseEveryEnabledSkillListToItsTopLevel()
        Using f = Sim.Open()
            f.lstJob.SelectedIndex = 7 ' Elementor, still level 1
            ' The max handlers are private and are called by reflection with their button as
            ' sender.
            Sim.CallPrivate(f, "cmdMaxSkV_Click", f.cmdMaxSkV, EventArgs.Empty)
            Sim.CallPrivate(f, "cmdMaxSkS_Click", f.cmdMaxSkS, EventArgs.Empty)
            ' With only V and S pressed the label holds just the second job warning. Pressing F
            ' adds the level 15 warning, so the warnings build up per tier.
            Assert.Equal("Warning: Second job skills need level 60." & vbCrLf, f.lblSkillWarning.Text)
            Sim.CallPrivate(f, "cmdMaxSkF_Click", f.cmdMaxSkF, EventArgs.Empty)
            Assert.Contains("Warning: First job skills need level 15.", f.lblSkillWarning.Text)

            Dim v = {f.lstSkillV1, f.lstSkillV2, f.lstSkillV3}
            Dim first = {f.lstSkillF1, f.lstSkillF2, f.lstSkillF4, f.lstSkillF10, f.lstSkillF18}
            Dim second = {f.lstSkillS1, f.lstSkillS10, f.lstSkillS19}
            ' Vagrant and second job lists top out at index 10 and first job lists at 20, matching
            ' the item labels in the first test.
            Assert.All(v, Sub(l) Assert.Equal(10, l.SelectedIndex))
            Assert.All(first, Sub(l) Assert.Equal(20, l.SelectedIndex))
            Assert.All(second, Sub(l) Assert.Equal(10, l.SelectedIndex))
            ' F3 and S20 aren't open for this job, so the max buttons leave them at 0.
            Assert.Equal(0, f.lstSkillF3.SelectedIndex)
            Assert.Equal(0, f.lstSkillS20.SelectedIndex)

            ' A sibling job keeps the shared first job skills; the second job's start over.
            f.lstJob.SelectedIndex = 8
            Assert.Equal(20, f.lstSkillF10.SelectedIndex)
            Assert.Equal(0, f.lstSkillS1.SelectedIndex)
            ' S9 is closed under job 8, so the second job lists are rebuilt for the new job and
            ' not only reset.
            Assert.False(f.lstSkillS9.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AttributeTextsSignPercentAndNameOnly()
        Using f = Sim.Open()
            ' getAttributeText takes an attribute id and a value and returns the label used across
            ' the tabs.
            Dim text = Function(type As Integer, value As Integer) CStr(Sim.CallPrivate(f, "getAttributeText", type, value))
            Assert.Equal("STR +3", text(4, 3))
            ' Id 56 is STR as a percent, so one name can have both a flat id (4) and a percent id.
            Assert.Equal("STR +3%", text(56, 3))
            Assert.Equal("Attack -300", text(28, -300))
            ' Attack speed is stored twenty times over: 500 / 20 = 25, shown with a percent sign.
            Assert.Equal("Attack Speed +25%", text(12, 500))
            ' Ids 42 and 46 show only the name and drop the value.
            Assert.Equal("Special Effect", text(42, 7))
            Assert.Equal("Damage Avoidance", text(46, 0))
            ' Each of ids 1 to 73 gives a distinct label. With value 0 a label is a name,
            ' optionally followed by " +0" or " +0%".
            Dim labels = Enumerable.Range(1, 73).Select(Function(a) text(a, 0)).ToArray()
            Assert.Equal(73, labels.Distinct().Count())
            Assert.All(labels, Sub(l) Assert.Matches("^[A-Za-z][A-Za-z -]*( \+0%?)?$", l))

            ' A buff's two effects share one line.
            Sim.CallPrivate(f, "setBuffDesc", 8, 1, f.lblBuff1)
            ' setBuffDesc writes both effects into the label it is given, joined by a comma.
            Assert.Equal("Attack -300, Defense +100", f.lblBuff1.Text)
        End Using
    End Sub
End Class
