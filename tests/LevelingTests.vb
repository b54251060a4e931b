''' <summary>
''' The Leveling part: calcMob's ratings, the monster list and its lists, the chosen monster's
''' ratings and the stat optimizer.
''' </summary>
Public Class LevelingTests
    ''' <summary>A level 60 Blade with its 118 points in STR and DEX.</summary>
    Private Shared Sub MakeBlade60(ByVal f As frmSim)
        f.lstJob.SelectedIndex = 5
        f.lstLevel.SelectedIndex = 59
        f.lstSTR.SelectedIndex = 59
        f.lstDEX.SelectedIndex = 59
    End Sub

    Private Shared Function Ids(ByVal f As frmSim) As Integer()
        Return f.lstMobs.Items.Cast(Of frmSim.ListItem).Select(Function(i) CInt(i.Value)).ToArray()
    End Function

    Private Shared Function NewCharacter(ByVal ParamArray fields() As Object) As Object
        Dim c = Activator.CreateInstance(GetType(frmSim).GetNestedType("character", BindingFlags.NonPublic), True)
        For i As Integer = 0 To fields.Length - 1 Step 2
            c.GetType().GetField(fields(i)).SetValue(c, fields(i + 1))
        Next
        Return c
    End Function

    ''' <summary>Monster id rated by calcMob against chr, or against the window's character.</summary>
    Private Shared Function Rate(ByVal f As frmSim, ByVal id As Integer, Optional ByVal chr As Object = Nothing, Optional ByVal bonuses() As Integer = Nothing) As Object
        If bonuses Is Nothing Then bonuses = Sim.CallPrivate(f, "addUpBonuses", False, "")
        If chr Is Nothing Then chr = Sim.CallPrivate(f, "getCharacter", bonuses)
        Dim mob = Sim.CallPrivate(f, "getMonster", id)
        Sim.CallPrivate(f, "calcMob", mob, chr, bonuses)
        Return mob
    End Function

    Private Shared Function V(ByVal mob As Object, ByVal field As String) As Double
        Return CDbl(Sim.GetField(mob, field))
    End Function

    ''' <summary>Equal within the Single precision the ratings are kept in.</summary>
    Private Shared Sub Near(ByVal expected As Double, ByVal actual As Double)
        Assert.InRange(actual, expected - Math.Abs(expected) * 0.0001 - 0.0001, expected + Math.Abs(expected) * 0.0001 + 0.0001)
    End Sub

    <Fact>
    Public Sub TheListHoldsMonstersBelowTheDangerOfTheTypeAndAzriasOnlyWithTheTicket()
        Using f = Sim.Open()
            MakeBlade60(f)
            Dim safe = Ids(f) ' "Danger < 100%"
            Assert.NotEmpty(safe)
            Assert.All(safe, Sub(id) Assert.True(V(Rate(f, id), "danger") < 100))
            CType(Sim.GetField(f, "bonusText"), TextBox())(1).Text = "1000000" ' Manual Bonus HP, to reach Azria
            f.lstMobDanger.SelectedIndex = 7 ' Any Danger
            Assert.True(Ids(f).Length > safe.Length)
            f.lstMobType.SelectedIndex = 2
            Assert.NotEmpty(Ids(f))
            Assert.All(Ids(f), Sub(id) Assert.True(CBool(Sim.GetField(Rate(f, id), "isBoss"))))
            f.lstMobType.SelectedIndex = 1
            Assert.All(Ids(f), Sub(id) Assert.False(CBool(Sim.GetField(Rate(f, id), "isBoss"))))
            Assert.Contains(353, Ids(f))
            f.chkTicket.Checked = False
            Assert.Empty(Ids(f).Where(Function(id) id >= 353 AndAlso id <= 360))
            Assert.Contains(351, Ids(f))
        End Using
    End Sub

    <Fact>
    Public Sub EachSortModeOrdersTheList()
        Using f = Sim.Open()
            MakeBlade60(f)
            f.lstMobDanger.SelectedIndex = 7
            ' lstSort index i is compareMonster mode i + 1; -1 sorts the key down, 1 up.
            Dim keys() As String = {"expPerHour", "danger", "damagePerSec", "secPerKill", "level"}
            Dim ways() As Integer = {-1, 1, -1, 1, 1}
            For m As Integer = 0 To 4
                f.lstSort.SelectedIndex = m
                Dim values = Ids(f).Select(Function(id) V(Rate(f, id), keys(m)) * ways(m)).ToArray()
                Assert.True(values.Length > 100)
                For i As Integer = 1 To values.Length - 1
                    Assert.True(values(i - 1) <= values(i), keys(m) & " out of order at " & i)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAMonsterShowsItsRatings()
        Using f = Sim.Open()
            MakeBlade60(f)
            f.lstMobs.SelectedIndex = 2
            Dim mob = Rate(f, Ids(f)(2))
            Assert.StartsWith(CStr(Sim.GetField(mob, "name")) & " (Level " & V(mob, "level"), f.txtMob.Text)
            Assert.Contains("Hit rate:          " & Format(V(mob, "chrHitRate"), "0") & "%", f.txtMob.Text)
            Assert.Contains("Seconds per kill:  " & Format(V(mob, "secPerKill"), "#,0.0"), f.txtMob.Text)
            Assert.Contains("Exp per hour:      " & Format(V(mob, "expPerHour"), "#,0"), f.txtMob.Text)
            Assert.Contains("Danger:            " & Format(V(mob, "danger"), "#,0") & "%", f.txtMob.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AStrongerCharacterRatesTheSameMonsterSafer()
        Using f = Sim.Open()
            Dim bonuses(73) As Integer
            Dim weak = NewCharacter("lv", 45, "dex", 45, "hp", 900, "atk", 220, "avgAtk", 200, "aspd", 40, "def", 40)
            Dim strong = NewCharacter("lv", 45, "dex", 45, "hp", 1800, "atk", 420, "avgAtk", 400, "aspd", 40, "def", 80)
            Dim a = Rate(f, 97, weak, bonuses) ' Small Mage Prankster, level 47
            Dim b = Rate(f, 97, strong, bonuses)
            Assert.True(V(b, "danger") < V(a, "danger"))
            Assert.True(V(b, "secPerKill") < V(a, "secPerKill"))
            Assert.True(V(b, "expPerHour") > V(a, "expPerHour"))
        End Using
    End Sub

    <Fact>
    Public Sub OptimizeSpreadsTheStatPointsForTheChosenMonster()
        Using f = Sim.Open()
            f.lstJob.SelectedIndex = 5
            f.lstLevel.SelectedIndex = 59 ' 118 points left over
            f.lstMobs.SelectedIndex = 0
            Dim id = Ids(f)(0)
            Dim before = Rate(f, id)
            Sim.CallPrivate(f, "btnOptimizeStats_Click", f.btnOptimizeStats, EventArgs.Empty)
            Dim stats = {f.lstSTR, f.lstSTA, f.lstDEX, f.lstINT}.Select(Function(c) c.SelectedIndex).ToArray()
            Assert.Equal(118, stats.Sum())
            Assert.DoesNotContain("stat points", f.lblStatWarning.Text)
            Dim after = Rate(f, id)
            Assert.True(V(after, "danger") <= f.nudDanger.Value)
            Assert.True(V(after, "secPerKill") < V(before, "secPerKill"))
            ' A lower cap than the best spread needs trades kill speed for safety.
            f.nudDanger.Value = Math.Floor(CDec(V(after, "danger") / 2))
            Sim.CallPrivate(f, "btnOptimizeStats_Click", f.btnOptimizeStats, EventArgs.Empty)
            Assert.True(V(Rate(f, id), "danger") < V(after, "danger"))
            Assert.Equal(118, {f.lstSTR, f.lstSTA, f.lstDEX, f.lstINT}.Sum(Function(c) c.SelectedIndex))
        End Using
    End Sub

    ''' <summary>
    ''' Hit rate by the game's accuracy rule, both ways, within 20% and 96%; Hit Rate % (id 14)
    ''' adds to the character's.
    ''' </summary>
    <Fact>
    Public Sub HitAndEvadeFollowTheAccuracyRuleWithinItsLimits()
        Using f = Sim.Open()
            Dim bonuses(73) As Integer
            Dim chr = NewCharacter("lv", 60, "dex", 60, "hp", 2000)
            Dim mob = Rate(f, 129, chr, bonuses) ' Small Elderguard: level 63, hit 99, flee 70
            Near(60 * 1.6 / 130 * 1.5 * (72 / 123) * 100, V(mob, "chrHitRate"))
            Near(100 - 96, V(mob, "chrEvadeRate")) ' its hit rate comes to 96% or more
            bonuses(14) = 10
            Near(60 * 1.6 / 130 * 1.5 * (72 / 123) * 100 + 10, V(Rate(f, 129, chr, bonuses), "chrHitRate"))
            bonuses(14) = 0
            Near(96, V(Rate(f, 1, chr, bonuses), "chrHitRate"))
            Dim weak = NewCharacter("lv", 1, "dex", 15, "hp", 100)
            Near(20, V(Rate(f, 129, weak, bonuses), "chrHitRate"))
            Dim nimble = NewCharacter("lv", 120, "dex", 400, "hp", 100)
            Dim evade = 100 - 99 * 1.6 / 299 * 1.5 * (63 * 1.2 / 183) * 100
            Near(evade, V(Rate(f, 129, nimble, bonuses), "chrEvadeRate"))
        End Using
    End Sub

    ''' <summary>
    ''' Normal hit is average attack less defense, a critical doubles the attack, Link Attack adds
    ''' LINK_MULT per linker, and each Scroll of Amplification adds half the exp.
    ''' </summary>
    <Fact>
    Public Sub LinkAttackAndAmplificationScrollsRaiseDamageAndExp()
        Using f = Sim.Open()
            Dim bonuses(73) As Integer
            Dim chr = NewCharacter("lv", 60, "dex", 60, "hp", 2000, "atk", 500, "avgAtk", 400)
            Dim mob = Rate(f, 129, chr, bonuses) ' defense 77, 9391 exp
            Near(323, V(mob, "chrNormalDmg"))
            Near(323, V(mob, "chrSpecialDmg"))
            Near(923, V(mob, "chrHighestCrit"))
            Near(9391, V(mob, "expPerKill"))
            f.chkLinkAttack.Checked = True
            f.txtLinkers.Value = 3
            f.chkAmp1.Checked = True
            mob = Rate(f, 129, chr, bonuses)
            Near(323 * 1.3, V(mob, "chrSpecialDmg"))
            Near(923 * 1.3, V(mob, "chrHighestCrit"))
            Near(9391 * 1.5, V(mob, "expPerKill"))
            f.chkAmp2.Checked = True
            f.chkAmp3.Checked = True
            Near(9391 * 2.5, V(Rate(f, 129, chr, bonuses), "expPerKill"))
        End Using
    End Sub

    ''' <summary>
    ''' A blocked hit keeps 5% of the damage, ranged monsters meet the ranged block, time per kill
    ''' adds travel and respawn to the fight, and danger is the fight's damage against the HP.
    ''' </summary>
    <Fact>
    Public Sub DamageTakenTimeAndDangerOfAFight()
        Using f = Sim.Open()
            Dim bonuses(73) As Integer
            Dim chr = NewCharacter("lv", 90, "dex", 90, "hp", 5000, "atk", 900, "avgAtk", 800, "aspd", 50, "def", 300, "mblk", 50, "rblk", 0)
            Dim dump = Rate(f, 199, chr, bonuses) ' ranged, max damage 2492
            Assert.Equal(2192, V(dump, "cblDmg"))
            Assert.Equal(110, V(dump, "blkDmg"))
            Dim hit = (100 - V(dump, "chrEvadeRate")) / 100
            Assert.Equal(Math.Round(hit * 2192), V(dump, "avgDmg"))
            Near(V(dump, "hp") / V(dump, "damagePerSec"), V(dump, "secPerKill"))
            Near(V(dump, "avgDmg") * V(dump, "secPerKill") * 100 / 5000, V(dump, "danger"))
            Near(V(dump, "expPerKill") * 3600 / (V(dump, "secPerKill") + 4.5), V(dump, "expPerHour"))
            Dim melee = Rate(f, 356, chr, bonuses) ' Mutant Augu: the figures of Dump, not ranged
            Assert.Equal(Math.Round(hit * (0.5 * 2192 + 0.5 * 110)), V(melee, "avgDmg"))
            Dim lord = Rate(f, 4, chr, bonuses) ' Giant Aibatt respawns in 1800 seconds
            Near(V(lord, "expPerKill") * 3600 / (V(lord, "secPerKill") + 1800), V(lord, "expPerHour"))
        End Using
    End Sub
End Class
