''' <summary>
''' The Summary box (txtOut): the character's figures from level, job, stats and every bonus, and
''' the sections its three check boxes add.
''' </summary>
Public Class SummaryTests
    ''' <summary>Types value into the Manual Bonus row of attribute id and presses Apply.</summary>
    Private Sub ApplyBonus(ByVal f As frmSim, ByVal id As Integer, ByVal value As String)
        CType(Sim.GetField(f, "bonusText"), TextBox())(id).Text = value
        f.tabSections.SelectedTab = f.tabManBonus
        f.cmdApplyBonus.PerformClick()
    End Sub

    <Fact>
    Public Sub NewCharacterSummaryShowsItsBaseFigures()
        Using f = Sim.Open()
            Assert.Contains("Level 1 Vagrant" & vbNewLine & "STR 15  STA 15  DEX 15  INT 15" & vbNewLine & "HP 230  MP 63  FP 32" & vbNewLine & "Attack ", f.txtOut.Text)
            Assert.Contains("  Speed 42%" & vbNewLine & "Defense 0  Critical 1%" & vbNewLine & "Block 0% melee, 0% ranged", f.txtOut.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Beef Up raises STR and with it the bare hand's attack; the Lord Set adds 999 HP and 10% to
    ''' attack and defense.
    ''' </summary>
    <Fact>
    Public Sub BuffAndConsumableChangeTheirFigures()
        Using f = Sim.Open()
            f.lstPriName.SelectedIndex = 0
            f.lstBuff1.SelectedIndex = f.lstBuff1.FindStringExact("*Beef Up")
            Assert.Contains("STR 35  STA 15  DEX 15  INT 15" & vbNewLine & "HP 230  MP 63  FP 32" & vbNewLine & "Attack 22 (max 23)", f.txtOut.Text)
            f.chkLord.Checked = True
            Assert.Contains("HP 1229  MP 63  FP 32" & vbNewLine & "Attack 24 (max 25)", f.txtOut.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ManualBonusAndApplyChangeTheSummary()
        Using f = Sim.Open()
            ApplyBonus(f, 25, "10")
            Assert.Contains("STA 25", f.txtOut.Text)
            Assert.Contains("HP 330  MP 63  FP 53", f.txtOut.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NonNumberInAManualBonusRowDoesNoHarm()
        Using f = Sim.Open()
            ApplyBonus(f, 4, "abc")
            ApplyBonus(f, 25, "12x")
            ApplyBonus(f, 11, "")
            Assert.Contains("STR 15  STA 15  DEX 15  INT 15", f.txtOut.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachCheckBoxAddsItsSection()
        Using f = Sim.Open()
            f.lstPriName.SelectedIndex = 7
            f.lstBuff1.SelectedIndex = f.lstBuff1.FindStringExact("*Beef Up")
            ApplyBonus(f, 28, "9")
            Dim totals = CStr(Sim.CallPrivate(f, "getAttributeText", 4, 20)) & vbNewLine & CStr(Sim.CallPrivate(f, "getAttributeText", 28, 9))
            For Each section In {New With {.Box = f.chkAllItems, .Text = "== Items ==" & vbNewLine & f.lstPriName.Text},
                                 New With {.Box = f.chkAllTimed, .Text = "== Timed Effects ==" & vbNewLine & "*Beef Up Lv 20: " & f.lblBuff1.Text & vbNewLine & f.chkTicket.Text},
                                 New With {.Box = f.chkAllBonuses, .Text = "== Grand Totals ==" & vbNewLine & totals}}
                section.Box.Checked = True
                Assert.Contains(section.Text, f.txtOut.Text)
                section.Box.Checked = False
                Assert.DoesNotContain(section.Text, f.txtOut.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' HP, MP, FP, defense, critical, block and speed follow the game's job factors: a level 60
    ''' knight with 100 STA, a magician with 60 INT, a jester and a blade with 100 DEX.
    ''' </summary>
    <Fact>
    Public Sub FiguresFollowTheJob()
        Using f = Sim.Open()
            f.lstLevel.SelectedIndex = 59
            f.lstJob.SelectedIndex = 6
            f.lstSTA.SelectedIndex = 85
            Assert.Contains("HP 3825  MP 175  FP 738", f.txtOut.Text)
            Assert.Contains("Defense 211 ", f.txtOut.Text)
            f.lstSTA.SelectedIndex = 0
            f.lstJob.SelectedIndex = 2
            f.lstINT.SelectedIndex = 45
            Assert.Contains("MP 1144", f.txtOut.Text)
            f.lstINT.SelectedIndex = 0
            f.lstDEX.SelectedIndex = 85
            f.lstJob.SelectedIndex = 12
            Assert.Contains("Critical 40%", f.txtOut.Text)
            Assert.Contains("Block 8% melee, 8% ranged", f.txtOut.Text)
            f.lstJob.SelectedIndex = 5
            Assert.Contains("Speed 62%" & vbNewLine & "Defense 42  Critical 10%" & vbNewLine & "Block 18% melee, 18% ranged", f.txtOut.Text)
        End Using
    End Sub

    ''' <summary>Flat bonuses come first, then their percent with All Stats %.</summary>
    <Fact>
    Public Sub StatPercentsApplyAfterFlatBonuses()
        Using f = Sim.Open()
            ApplyBonus(f, 4, "5")
            ApplyBonus(f, 56, "10")
            ApplyBonus(f, 10, "10")
            Assert.Contains("STR 24  STA 16  DEX 16  INT 16", f.txtOut.Text)
        End Using
    End Sub
End Class
