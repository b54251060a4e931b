Public Class CodeTests
    ''' <summary>
    ''' Every list's SelectedIndex and every box's Checked: what a character code holds.
    ''' </summary>
    Private Shared Function State(ByVal f As frmSim) As String
        Return String.Join(" ", Sim.AllControls(f).Where(Function(c) c IsNot f.lstCharacters AndAlso c IsNot f.lstCharDummy AndAlso c IsNot f.lstMobs).Select(Function(c) If(TypeOf c Is ComboBox, c.Name & "=" & CType(c, ComboBox).SelectedIndex, If(TypeOf c Is CheckBox, c.Name & "=" & CType(c, CheckBox).Checked, ""))))
    End Function

    <Fact>
    Public Sub DelmarLoadsAsALevel62MasterElementor()
        Using f = Sim.Open()
            f.lstCharacters.SelectedIndex = 5
            Assert.Equal("Delmar", f.txtName.Text)
            Assert.Equal("Mushpoie", f.lstServer.Text)
            Assert.Equal("62", f.lstLevel.SelectedItem.Value)
            Assert.Equal("Master", f.lstHero.Text)
            Assert.Equal("Elementor", f.lstJob.Text)
            Assert.Equal({"15", "62", "15", "92"}, {f.lstSTR, f.lstSTA, f.lstDEX, f.lstINT}.Select(Function(c) CStr(c.SelectedItem.Value)))
            Assert.Equal(62, f.lstPriName.SelectedIndex)
            Assert.Equal("+8", f.lstPriRefine.Text)
            Assert.Equal(6D, f.txtLinkers.Value)
            Assert.Equal({"chkMedINT", "chkSMedINT", "chkTicket"}, f.tabLimited.Controls.OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Name).OrderBy(Function(n) n))
            ' The descriptions follow the loaded options as they follow a user's choice.
            Dim desc = f.lblPriDesc.Text
            f.lstPriRefine.SelectedIndex = 0
            f.lstPriRefine.SelectedIndex = 8
            Assert.Equal(desc, f.lblPriDesc.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The stat points of all eight presets match their level exactly, so none leaves a warning.
    ''' </summary>
    <Fact>
    Public Sub EveryPresetLoadsWithStatPointsMatchingItsLevel()
        Using f = Sim.Open()
            For a As Integer = 2 To 9
                f.lstCharacters.SelectedIndex = a
                Assert.Equal("", f.lblCodeWarning.Text)
                Assert.Equal("", f.lblStatWarning.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CodeWrittenByTheProgramLoadsBackIntoTheSameCharacter()
        Using f = Sim.Open()
            f.lstCharacters.SelectedIndex = 2
            Assert.Equal("", f.lblCodeWarning.Text)
            ' Version 0 held Aldren's STA awakening (type 2) as 43, the value + 27.
            Assert.Equal("+16", f.lstPriAwakeVal1.Text)
            ' Some of what version 0 lacks.
            f.lstHatAwakeType2.SelectedIndex = 9
            f.lstCardTypeSec4.SelectedIndex = 5
            f.lstSuitBlessType1.SelectedIndex = 3
            f.chkHamstern.Checked = True
            f.lstCSPetAwakenType3.SelectedIndex = 14
            Dim before = State(f)
            Sim.CallPrivate(f, "txtCharacterCode_Click", f.txtCharacterCode, EventArgs.Empty)
            Dim code = f.txtCharacterCode.SelectedText
            Assert.Equal(203, code.Length)

            f.lstCharacters.SelectedIndex = 1
            Assert.NotEqual(before, State(f))
            f.lstCharacters.SelectedIndex = 0
            f.txtCharacterCode.Text = code
            f.btnLoadCode.PerformClick()
            Assert.Equal(before, State(f))
            Assert.Equal(code, f.txtCharacterCode.Text)
        End Using
    End Sub

    ''' <summary>
    ''' An empty code, and Aldren's code with a mask beyond the mask list: the second fails only
    ''' after the job and the hands have been read.
    ''' </summary>
    <Fact>
    Public Sub CodeThatCantBeReadShowsAWarningAndLeavesTheCharacter()
        Using f = Sim.Open()
            f.lstCharacters.SelectedIndex = 5
            Dim delmar = State(f)
            For Each code In {"", "Km-vfPb-Dif7-0A2Dv2AhE-05D0j0D0D0-------H4bc-N0---------bR9c-wawyo3-----vwJj-y8u2-86yMaNEs10wahE5jMxUcRShgTnd9kOYzip51--LrdCOj0A--LPpk-----"}
                f.txtCharacterCode.Text = code
                f.btnLoadCode.PerformClick()
                Assert.Contains("can't be read", f.lblCodeWarning.Text)
                Assert.Equal(delmar, State(f))
                Assert.Equal(code, f.txtCharacterCode.Text)
            Next
            f.lstCharacters.SelectedIndex = 6
            Assert.Equal("", f.lblCodeWarning.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedCharactersAreListedAtTheNextStartAndLoad()
        Dim home = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Try
            Dim code As String
            Using f = Sim.Open()
                f.lstCharacters.SelectedIndex = 5
                f.lstINT.SelectedIndex -= 1
                f.txtName.Text = "Quillon"
                f.lstServer.Text = "Kern"
                code = f.txtCharacterCode.Text
                f.cmdSave.PerformClick()
                Assert.Equal("Quillon (62 Master Elementor, Kern)", f.lstCharacters.Text)
                f.txtName.Text = "Rowan"
                f.cmdSave.PerformClick()
                Assert.Equal({"Quillon", "Rowan"}, f.txtName.Items.Cast(Of String)())
            End Using
            Using f = Sim.Open()
                Assert.Equal(12, f.lstCharacters.Items.Count)
                f.lstCharacters.SelectedIndex = 10
                Assert.Equal("Quillon", f.txtName.Text)
                Assert.Equal("Kern", f.lstServer.Text)
                Assert.Equal(code, f.txtCharacterCode.Text)
                Assert.Equal("91", f.lstINT.SelectedItem.Value)
            End Using
        Finally
            Environment.CurrentDirectory = home
        End Try
    End Sub

    ''' <summary>
    ''' Values go in lowest bit first and come back in the same order, across chunk boundaries;
    ''' higher bits than the width are dropped; the text covers whole 32-bit chunks at 6 bits a
    ''' character ("-" is 0, "*" is 63); characters outside the alphabet take no bits; ToString
    ''' leaves the write cursor where it was.
    ''' </summary>
    <Fact>
    Public Sub CodizerRoundTripRules()
        Dim codizer = GetType(frmSim).GetNestedType("codizer", BindingFlags.NonPublic)
        Dim cd As Object = Activator.CreateInstance(codizer)
        cd.AddInteger(1, 1) : cd.AddInteger(120, 7) : cd.AddInteger(70, 6) : cd.AddInteger(300, 9) : cd.AddInteger(511, 9) : cd.AddInteger(5, 3)
        Dim code As String = cd.ToString()
        Assert.Equal(11, code.Length)
        ' Writing goes on where it stopped before ToString.
        cd.AddInteger(42, 6)
        cd = Activator.CreateInstance(codizer, " " & cd.ToString().Insert(4, "!? "))
        Assert.Equal({1, 120, 6, 300, 511, 5, 42}, {cd.GetInteger(1), cd.GetInteger(7), cd.GetInteger(6), cd.GetInteger(9), cd.GetInteger(9), cd.GetInteger(3), cd.GetInteger(6)})
        cd = Activator.CreateInstance(codizer, "*-")
        Assert.Equal({63, 0}, {cd.GetInteger(6), cd.GetInteger(6)})
    End Sub
End Class
